Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtVehicleEFAnnualRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtVehicleEFAnnualRemarks.Name = "txtVehicleEFAnnualRemarks"
        Me.txtVehicleEFAnnualRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtVehicleEFAnnualRemarks.TabIndex = 32
        Me.txtVehicleEFAnnualRemarks.Text = ""
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(1040, 25)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(125, 32)
        Me.Button4.TabIndex = 57
        Me.Button4.Text = "Undo"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(720, 25)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(125, 32)
        Me.Button5.TabIndex = 54
        Me.Button5.Text = "Import csv"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(880, 25)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(125, 32)
        Me.Button6.TabIndex = 53
        Me.Button6.Text = "Default"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'DataGridVehicleEFAnnual
        '
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridVehicleEFAnnual.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridVehicleEFAnnual.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridVehicleEFAnnual.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridVehicleEFAnnual.ColumnHeadersHeight = 30
        Me.DataGridVehicleEFAnnual.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridVehicleEFAnnual.Location = New System.Drawing.Point(15, 75)
        Me.DataGridVehicleEFAnnual.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridVehicleEFAnnual.Name = "DataGridVehicleEFAnnual"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridVehicleEFAnnual.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridVehicleEFAnnual.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridVehicleEFAnnual.RowTemplate.Height = 24
        Me.DataGridVehicleEFAnnual.Size = New System.Drawing.Size(1170, 430)
        Me.DataGridVehicleEFAnnual.TabIndex = 52
        '
        'SubModuleVehicleEFSummer
        '
        Me.SubModuleVehicleEFSummer.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleVehicleEFSummer.Controls.Add(Me.Button83)
        Me.SubModuleVehicleEFSummer.Controls.Add(Me.Button84)
        Me.SubModuleVehicleEFSummer.Controls.Add(Me.GroupBox4)
        Me.SubModuleVehicleEFSummer.Controls.Add(Me.Button85)
        Me.SubModuleVehicleEFSummer.Controls.Add(Me.Button86)
        Me.SubModuleVehicleEFSummer.Controls.Add(Me.Button7)
        Me.SubModuleVehicleEFSummer.Controls.Add(Me.DataGridVehicleEFSummer)
        Me.SubModuleVehicleEFSummer.Location = New System.Drawing.Point(4, 25)
        Me.SubModuleVehicleEFSummer.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleEFSummer.Name = "SubModuleVehicleEFSummer"
        Me.SubModuleVehicleEFSummer.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleEFSummer.Size = New System.Drawing.Size(1192, 644)
        Me.SubModuleVehicleEFSummer.TabIndex = 4
        Me.SubModuleVehicleEFSummer.Text = "Summer"
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.Color.Orange
        Me.Button83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button83.Location = New System.Drawing.Point(1050, 530)
        Me.Button83.Margin = New System.Windows.Forms.Padding(4)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(133, 33)
        Me.Button83.TabIndex = 80
        Me.Button83.Text = "Next >>"
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.Orange
        Me.Button84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button84.Location = New System.Drawing.Point(900, 530)
        Me.Button84.Margin = New System.Windows.Forms.Padding(4)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(133, 33)
        Me.Button84.TabIndex = 79
        Me.Button84.Text = "<< Previous"
        Me.Button84.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtVehicleEFSummerRemarks)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox4.Location = New System.Drawing.Point(15, 560)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox4.TabIndex = 81
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Remarks"
        '
        'txtVehicleEFSummerRemarks
        '
        Me.txtVehicleEFSummerRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtVehicleEFSummerRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtVehicleEFSummerRemarks.Name = "txtVehicleEFSummerRemarks"
        Me.txtVehicleEFSummerRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtVehicleEFSummerRemarks.TabIndex = 32
        Me.txtVehicleEFSummerRemarks.Text = ""
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button85.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button85.Location = New System.Drawing.Point(1040, 25)
        Me.Button85.Margin = New System.Windows.Forms.Padding(4)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(125, 32)
        Me.Button85.TabIndex = 77
        Me.Button85.Text = "Undo"
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button86.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button86.Location = New System.Drawing.Point(720, 25)
        Me.Button86.Margin = New System.Windows.Forms.Padding(4)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(125, 32)
        Me.Button86.TabIndex = 76
        Me.Button86.Text = "Import csv"
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(880, 25)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(125, 32)
        Me.Button7.TabIndex = 75
        Me.Button7.Text = "Default"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'DataGridVehicleEFSummer
        '
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridVehicleEFSummer.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridVehicleEFSummer.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridVehicleEFSummer.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridVehicleEFSummer.ColumnHeadersHeight = 30
        Me.DataGridVehicleEFSummer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridVehicleEFSummer.Location = New System.Drawing.Point(15, 75)
        Me.DataGridVehicleEFSummer.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridVehicleEFSummer.Name = "DataGridVehicleEFSummer"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridVehicleEFSummer.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridVehicleEFSummer.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridVehicleEFSummer.RowTemplate.Height = 24
        Me.DataGridVehicleEFSummer.Size = New System.Drawing.Size(1170, 430)
        Me.DataGridVehicleEFSummer.TabIndex = 74
        '
        'SubModuleVehicleEFWinter
        '
        Me.SubModuleVehicleEFWinter.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleVehicleEFWinter.Controls.Add(Me.Button17)
        Me.SubModuleVehicleEFWinter.Controls.Add(Me.Button18)
        Me.SubModuleVehicleEFWinter.Controls.Add(Me.GroupBox17)
        Me.SubModuleVehicleEFWinter.Controls.Add(Me.Button27)
        Me.SubModuleVehicleEFWinter.Controls.Add(Me.Button28)
        Me.SubModuleVehicleEFWinter.Controls.Add(Me.Button32)
        Me.SubModuleVehicleEFWinter.Controls.Add(Me.DataGridVehicleEFWinter)
        Me.SubModuleVehicleEFWinter.Location = New System.Drawing.Point(4, 25)
        Me.SubModuleVehicleEFWinter.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleEFWinter.Name = "SubModuleVehicleEFWinter"
        Me.SubModuleVehicleEFWinter.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleVehicleEFWinter.Size = New System.Drawing.Size(1192, 644)
        Me.SubModuleVehicleEFWinter.TabIndex = 5
        Me.SubModuleVehicleEFWinter.Text = "Winter"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Orange
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(1050, 530)
        Me.Button17.Margin = New System.Windows.Forms.Padding(4)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(133, 33)
        Me.Button17.TabIndex = 80
        Me.Button17.Text = "Next >>"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Orange
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(900, 530)
        Me.Button18.Margin = New System.Windows.Forms.Padding(4)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(133, 33)
        Me.Button18.TabIndex = 79
        Me.Button18.Text = "<< Previous"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.txtVehicleEFWinterRemarks)
        Me.GroupBox17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox17.Location = New System.Drawing.Point(15, 560)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox17.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox17.TabIndex = 81
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Remarks"
        '
        'txtVehicleEFWinterRemarks
        '
        Me.txtVehicleEFWinterRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtVehicleEFWinterRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtVehicleEFWinterRemarks.Name = "txtVehicleEFWinterRemarks"
        Me.txtVehicleEFWinterRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtVehicleEFWinterRemarks.TabIndex = 32
        Me.txtVehicleEFWinterRemarks.Text = ""
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(1040, 25)
        Me.Button27.Margin = New System.Windows.Forms.Padding(4)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(125, 32)
        Me.Button27.TabIndex = 77
        Me.Button27.Text = "Undo"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(720, 25)
        Me.Button28.Margin = New System.Windows.Forms.Padding(4)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(125, 32)
        Me.Button28.TabIndex = 76
        Me.Button28.Text = "Import csv"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(880, 25)
        Me.Button32.Margin = New System.Windows.Forms.Padding(4)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(125, 32)
        Me.Button32.TabIndex = 75
        Me.Button32.Text = "Default"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'DataGridVehicleEFWinter
        '
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridVehicleEFWinter.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridVehicleEFWinter.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridVehicleEFWinter.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridVehicleEFWinter.ColumnHeadersHeight = 30
        Me.DataGridVehicleEFWinter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridVehicleEFWinter.Location = New System.Drawing.Point(15, 75)
        Me.DataGridVehicleEFWinter.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridVehicleEFWinter.Name = "DataGridVehicleEFWinter"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridVehicleEFWinter.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridVehicleEFWinter.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridVehicleEFWinter.RowTemplate.Height = 24
        Me.DataGridVehicleEFWinter.Size = New System.Drawing.Size(1170, 430)
        Me.DataGridVehicleEFWinter.TabIndex = 74
        '
        'SubModuleRoadDust
        '
        Me.SubModuleRoadDust.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleRoadDust.Controls.Add(Me.Button33)
        Me.SubModuleRoadDust.Controls.Add(Me.Button40)
        Me.SubModuleRoadDust.Controls.Add(Me.GroupBox74)
        Me.SubModuleRoadDust.Controls.Add(Me.txtDefaultRoadPercentPave)
        Me.SubModuleRoadDust.Controls.Add(Me.txtDefaultMaterialMoistureContent)
        Me.SubModuleRoadDust.Controls.Add(Me.txtDefaultMeanVehicleSpeed)
        Me.SubModuleRoadDust.Controls.Add(Me.GroupBox6)
        Me.SubModuleRoadDust.Controls.Add(Me.txtDefaultMobileAverageVehicleWeight)
        Me.SubModuleRoadDust.Controls.Add(Me.GroupBox14)
        Me.SubModuleRoadDust.Controls.Add(Me.txtDefaultMaterialSiltContent)
        Me.SubModuleRoadDust.Controls.Add(Me.Button42)
        Me.SubModuleRoadDust.Controls.Add(Me.Button43)
        Me.SubModuleRoadDust.Controls.Add(Me.Button47)
        Me.SubModuleRoadDust.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubModuleRoadDust.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleRoadDust.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleRoadDust.Name = "SubModuleRoadDust"
        Me.SubModuleRoadDust.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleRoadDust.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleRoadDust.TabIndex = 4
        Me.SubModuleRoadDust.Text = "Road Dust"
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Orange
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.Location = New System.Drawing.Point(1050, 560)
        Me.Button33.Margin = New System.Windows.Forms.Padding(4)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(133, 33)
        Me.Button33.TabIndex = 113
        Me.Button33.Text = "Next >>"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Orange
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.Location = New System.Drawing.Point(900, 560)
        Me.Button40.Margin = New System.Windows.Forms.Padding(4)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(133, 33)
        Me.Button40.TabIndex = 112
        Me.Button40.Text = "<< Previous"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'GroupBox74
        '
        Me.GroupBox74.Controls.Add(Me.Label33)
        Me.GroupBox74.Controls.Add(Me.txtMaterialMoistureContent)
        Me.GroupBox74.Controls.Add(Me.Label65)
        Me.GroupBox74.Controls.Add(Me.Label67)
        Me.GroupBox74.Controls.Add(Me.txtMeanVehicleSpeed)
        Me.GroupBox74.Controls.Add(Me.txtMaterialSiltContent)
        Me.GroupBox74.Location = New System.Drawing.Point(636, 128)
        Me.GroupBox74.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox74.Name = "GroupBox74"
        Me.GroupBox74.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox74.Size = New System.Drawing.Size(452, 201)
        Me.GroupBox74.TabIndex = 126
        Me.GroupBox74.TabStop = False
        Me.GroupBox74.Text = "Unpaved Road Dust"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(27, 90)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(220, 17)
        Me.Label33.TabIndex = 125
        Me.Label33.Text = "Material Moisture Content (%)"
        '
        'txtMaterialMoistureContent
        '
        Me.txtMaterialMoistureContent.Location = New System.Drawing.Point(289, 86)
        Me.txtMaterialMoistureContent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMaterialMoistureContent.Name = "txtMaterialMoistureContent"
        Me.txtMaterialMoistureContent.Size = New System.Drawing.Size(119, 24)
        Me.txtMaterialMoistureContent.TabIndex = 124
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(27, 142)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(194, 17)
        Me.Label65.TabIndex = 123
        Me.Label65.Text = "Mean Vehicle Speed (mph)"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(27, 43)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(182, 17)
        Me.Label67.TabIndex = 122
        Me.Label67.Text = "Material Silt Content (%)"
        '
        'txtMeanVehicleSpeed
        '
        Me.txtMeanVehicleSpeed.Location = New System.Drawing.Point(289, 137)
        Me.txtMeanVehicleSpeed.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMeanVehicleSpeed.Name = "txtMeanVehicleSpeed"
        Me.txtMeanVehicleSpeed.Size = New System.Drawing.Size(119, 24)
        Me.txtMeanVehicleSpeed.TabIndex = 116
        '
        'txtMaterialSiltContent
        '
        Me.txtMaterialSiltContent.Location = New System.Drawing.Point(289, 39)
        Me.txtMaterialSiltContent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMaterialSiltContent.Name = "txtMaterialSiltContent"
        Me.txtMaterialSiltContent.Size = New System.Drawing.Size(119, 24)
        Me.txtMaterialSiltContent.TabIndex = 118
        '
        'txtDefaultRoadPercentPave
        '
        Me.txtDefaultRoadPercentPave.Location = New System.Drawing.Point(619, 138)
        Me.txtDefaultRoadPercentPave.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultRoadPercentPave.Name = "txtDefaultRoadPercentPave"
        Me.txtDefaultRoadPercentPave.Size = New System.Drawing.Size(119, 24)
        Me.txtDefaultRoadPercentPave.TabIndex = 128
        Me.txtDefaultRoadPercentPave.Visible = False
        '
        'txtDefaultMaterialMoistureContent
        '
        Me.txtDefaultMaterialMoistureContent.Location = New System.Drawing.Point(1136, 192)
        Me.txtDefaultMaterialMoistureContent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultMaterialMoistureContent.Name = "txtDefaultMaterialMoistureContent"
        Me.txtDefaultMaterialMoistureContent.Size = New System.Drawing.Size(119, 24)
        Me.txtDefaultMaterialMoistureContent.TabIndex = 126
        Me.txtDefaultMaterialMoistureContent.Visible = False
        '
        'txtDefaultMeanVehicleSpeed
        '
        Me.txtDefaultMeanVehicleSpeed.Location = New System.Drawing.Point(1151, 242)
        Me.txtDefaultMeanVehicleSpeed.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultMeanVehicleSpeed.Name = "txtDefaultMeanVehicleSpeed"
        Me.txtDefaultMeanVehicleSpeed.Size = New System.Drawing.Size(119, 24)
        Me.txtDefaultMeanVehicleSpeed.TabIndex = 124
        Me.txtDefaultMeanVehicleSpeed.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtRoadDustRemarks)
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox6.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox6.TabIndex = 125
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Remarks"
        '
        'txtRoadDustRemarks
        '
        Me.txtRoadDustRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtRoadDustRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRoadDustRemarks.Name = "txtRoadDustRemarks"
        Me.txtRoadDustRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtRoadDustRemarks.TabIndex = 32
        Me.txtRoadDustRemarks.Text = ""
        '
        'txtDefaultMobileAverageVehicleWeight
        '
        Me.txtDefaultMobileAverageVehicleWeight.Location = New System.Drawing.Point(617, 236)
        Me.txtDefaultMobileAverageVehicleWeight.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultMobileAverageVehicleWeight.Name = "txtDefaultMobileAverageVehicleWeight"
        Me.txtDefaultMobileAverageVehicleWeight.Size = New System.Drawing.Size(119, 24)
        Me.txtDefaultMobileAverageVehicleWeight.TabIndex = 125
        Me.txtDefaultMobileAverageVehicleWeight.Visible = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.txtDefaultRoadSiltLoading)
        Me.GroupBox14.Controls.Add(Me.Label7)
        Me.GroupBox14.Controls.Add(Me.txtRoadPercentPave)
        Me.GroupBox14.Controls.Add(Me.Label11)
        Me.GroupBox14.Controls.Add(Me.txtMobileAverageVehicleWeight)
        Me.GroupBox14.Controls.Add(Me.Label12)
        Me.GroupBox14.Controls.Add(Me.txtRoadSiltLoading)
        Me.GroupBox14.Location = New System.Drawing.Point(118, 128)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox14.Size = New System.Drawing.Size(452, 201)
        Me.GroupBox14.TabIndex = 124
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Paved Road Dust"
        '
        'txtDefaultRoadSiltLoading
        '
        Me.txtDefaultRoadSiltLoading.Location = New System.Drawing.Point(417, 80)
        Me.txtDefaultRoadSiltLoading.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultRoadSiltLoading.Name = "txtDefaultRoadSiltLoading"
        Me.txtDefaultRoadSiltLoading.Size = New System.Drawing.Size(119, 24)
        Me.txtDefaultRoadSiltLoading.TabIndex = 127
        Me.txtDefaultRoadSiltLoading.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(27, 37)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 17)
        Me.Label7.TabIndex = 114
        Me.Label7.Text = "% Pave"
        '
        'txtRoadPercentPave
        '
        Me.txtRoadPercentPave.Location = New System.Drawing.Point(289, 33)
        Me.txtRoadPercentPave.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRoadPercentPave.Name = "txtRoadPercentPave"
        Me.txtRoadPercentPave.Size = New System.Drawing.Size(119, 24)
        Me.txtRoadPercentPave.TabIndex = 115
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(27, 138)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(222, 17)
        Me.Label11.TabIndex = 121
        Me.Label11.Text = "Average Vehicle Weight (tons)"
        '
        'txtMobileAverageVehicleWeight
        '
        Me.txtMobileAverageVehicleWeight.Location = New System.Drawing.Point(289, 133)
        Me.txtMobileAverageVehicleWeight.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMobileAverageVehicleWeight.Name = "txtMobileAverageVehicleWeight"
        Me.txtMobileAverageVehicleWeight.Size = New System.Drawing.Size(119, 24)
        Me.txtMobileAverageVehicleWeight.TabIndex = 117
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(27, 87)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(185, 17)
        Me.Label12.TabIndex = 120
        Me.Label12.Text = "Road Silt Loading (g/m2)"
        '
        'txtRoadSiltLoading
        '
        Me.txtRoadSiltLoading.Location = New System.Drawing.Point(289, 84)
        Me.txtRoadSiltLoading.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRoadSiltLoading.Name = "txtRoadSiltLoading"
        Me.txtRoadSiltLoading.Size = New System.Drawing.Size(119, 24)
        Me.txtRoadSiltLoading.TabIndex = 119
        '
        'txtDefaultMaterialSiltContent
        '
        Me.txtDefaultMaterialSiltContent.Location = New System.Drawing.Point(1136, 144)
        Me.txtDefaultMaterialSiltContent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultMaterialSiltContent.Name = "txtDefaultMaterialSiltContent"
        Me.txtDefaultMaterialSiltContent.Size = New System.Drawing.Size(119, 24)
        Me.txtDefaultMaterialSiltContent.TabIndex = 126
        Me.txtDefaultMaterialSiltContent.Visible = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button42.Location = New System.Drawing.Point(685, 59)
        Me.Button42.Margin = New System.Windows.Forms.Padding(4)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(125, 32)
        Me.Button42.TabIndex = 110
        Me.Button42.Text = "Undo"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.Location = New System.Drawing.Point(372, 59)
        Me.Button43.Margin = New System.Windows.Forms.Padding(4)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(125, 32)
        Me.Button43.TabIndex = 107
        Me.Button43.Text = "Import csv"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button47.Location = New System.Drawing.Point(529, 59)
        Me.Button47.Margin = New System.Windows.Forms.Padding(4)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(125, 32)
        Me.Button47.TabIndex = 106
        Me.Button47.Text = "Default"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'ModuleArea
        '
        Me.ModuleArea.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleArea.Controls.Add(Me.Label13)
        Me.ModuleArea.Controls.Add(Me.TabArea)
        Me.ModuleArea.Location = New System.Drawing.Point(4, 24)
        Me.ModuleArea.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleArea.Name = "ModuleArea"
        Me.ModuleArea.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleArea.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleArea.TabIndex = 18
        Me.ModuleArea.Text = "Area"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(13, 12)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(219, 25)
        Me.Label13.TabIndex = 69
        Me.Label13.Text = "Operational - Area"
        '
        'TabArea
        '
        Me.TabArea.Controls.Add(Me.SubModuleWoodstoves)
        Me.TabArea.Controls.Add(Me.SubModuleConsumerProducts)
        Me.TabArea.Controls.Add(Me.SubModuleAreaCoating)
        Me.TabArea.Controls.Add(Me.SubModuleLandscapeEquipment)
        Me.TabArea.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabArea.Location = New System.Drawing.Point(15, 55)
        Me.TabArea.Margin = New System.Windows.Forms.Padding(4)
        Me.TabArea.Name = "TabArea"
        Me.TabArea.SelectedIndex = 0
        Me.TabArea.Size = New System.Drawing.Size(1210, 704)
        Me.TabArea.TabIndex = 68
        '
        'SubModuleWoodstoves
        '
        Me.SubModuleWoodstoves.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleWoodstoves.Controls.Add(Me.Label91)
        Me.SubModuleWoodstoves.Controls.Add(Me.Label69)
        Me.SubModuleWoodstoves.Controls.Add(Me.Button72)
        Me.SubModuleWoodstoves.Controls.Add(Me.Button71)
        Me.SubModuleWoodstoves.Controls.Add(Me.Label39)
        Me.SubModuleWoodstoves.Controls.Add(Me.Label26)
        Me.SubModuleWoodstoves.Controls.Add(Me.Label25)
        Me.SubModuleWoodstoves.Controls.Add(Me.Label21)
        Me.SubModuleWoodstoves.Controls.Add(Me.DataGridFireplaces)
        Me.SubModuleWoodstoves.Controls.Add(Me.GroupBox16)
        Me.SubModuleWoodstoves.Controls.Add(Me.DataGridWoodstoves)
        Me.SubModuleWoodstoves.Controls.Add(Me.Button73)
        Me.SubModuleWoodstoves.Controls.Add(Me.Button76)
        Me.SubModuleWoodstoves.Controls.Add(Me.Button77)
        Me.SubModuleWoodstoves.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubModuleWoodstoves.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleWoodstoves.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleWoodstoves.Name = "SubModuleWoodstoves"
        Me.SubModuleWoodstoves.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleWoodstoves.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleWoodstoves.TabIndex = 0
        Me.SubModuleWoodstoves.Text = "Hearths"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.ForeColor = System.Drawing.Color.Firebrick
        Me.Label91.Location = New System.Drawing.Point(131, 312)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(382, 17)
        Me.Label91.TabIndex = 80
        Me.Label91.Text = "Changing days/year will not update woodmass/year. "
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.ForeColor = System.Drawing.Color.Firebrick
        Me.Label69.Location = New System.Drawing.Point(145, 34)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(380, 17)
        Me.Label69.TabIndex = 79
        Me.Label69.Text = "*Note that days/year and woodmass are not linked. "
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.Orange
        Me.Button72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button72.Location = New System.Drawing.Point(900, 560)
        Me.Button72.Margin = New System.Windows.Forms.Padding(4)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(133, 33)
        Me.Button72.TabIndex = 66
        Me.Button72.Text = "<< Previous"
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.Orange
        Me.Button71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.Location = New System.Drawing.Point(1050, 560)
        Me.Button71.Margin = New System.Windows.Forms.Padding(4)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(133, 33)
        Me.Button71.TabIndex = 67
        Me.Button71.Text = "Next >>"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Firebrick
        Me.Label39.Location = New System.Drawing.Point(125, 297)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(375, 17)
        Me.Label39.TabIndex = 78
        Me.Label39.Text = "*Note that days/year and woodmass are not linked."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Firebrick
        Me.Label26.Location = New System.Drawing.Point(151, 48)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(382, 17)
        Me.Label26.TabIndex = 77
        Me.Label26.Text = "Changing days/year will not update woodmass/year. "
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(13, 301)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(108, 25)
        Me.Label25.TabIndex = 76
        Me.Label25.Text = "Fireplaces"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(13, 38)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(128, 25)
        Me.Label21.TabIndex = 75
        Me.Label21.Text = "Woodstoves"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridFireplaces
        '
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        Me.DataGridFireplaces.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridFireplaces.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridFireplaces.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridFireplaces.ColumnHeadersHeight = 40
        Me.DataGridFireplaces.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridFireplaces.Location = New System.Drawing.Point(15, 330)
        Me.DataGridFireplaces.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridFireplaces.Name = "DataGridFireplaces"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridFireplaces.RowHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridFireplaces.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Black
        Me.DataGridFireplaces.RowsDefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridFireplaces.RowTemplate.Height = 24
        Me.DataGridFireplaces.Size = New System.Drawing.Size(1170, 220)
        Me.DataGridFireplaces.TabIndex = 73
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.txtWoodStovesRemarks)
        Me.GroupBox16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox16.Location = New System.Drawing.Point(15, 590)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox16.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox16.TabIndex = 69
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Remarks"
        '
        'txtWoodStovesRemarks
        '
        Me.txtWoodStovesRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtWoodStovesRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWoodStovesRemarks.Name = "txtWoodStovesRemarks"
        Me.txtWoodStovesRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtWoodStovesRemarks.TabIndex = 32
        Me.txtWoodStovesRemarks.Text = ""
        '
        'DataGridWoodstoves
        '
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        Me.DataGridWoodstoves.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridWoodstoves.BackgroundColor = System.Drawing.Color.Beige
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridWoodstoves.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridWoodstoves.ColumnHeadersHeight = 40
        Me.DataGridWoodstoves.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridWoodstoves.Location = New System.Drawing.Point(13, 65)
        Me.DataGridWoodstoves.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridWoodstoves.Name = "DataGridWoodstoves"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridWoodstoves.RowHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridWoodstoves.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridWoodstoves.RowTemplate.Height = 24
        Me.DataGridWoodstoves.Size = New System.Drawing.Size(1170, 220)
        Me.DataGridWoodstoves.TabIndex = 68
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button73.Location = New System.Drawing.Point(1054, 25)
        Me.Button73.Margin = New System.Windows.Forms.Padding(4)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(125, 32)
        Me.Button73.TabIndex = 42
        Me.Button73.Text = "Undo"
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button76.Location = New System.Drawing.Point(751, 26)
        Me.Button76.Margin = New System.Windows.Forms.Padding(4)
        Me.Button76.Name = "Button76"
    End Sub

End Class
