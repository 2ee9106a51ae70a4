Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Label124.Size = New System.Drawing.Size(123, 25)
        Me.Label124.TabIndex = 69
        Me.Label124.Text = "Reporting"
        '
        'ModuleHelp
        '
        Me.ModuleHelp.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ModuleHelp.Location = New System.Drawing.Point(4, 24)
        Me.ModuleHelp.Margin = New System.Windows.Forms.Padding(4)
        Me.ModuleHelp.Name = "ModuleHelp"
        Me.ModuleHelp.Padding = New System.Windows.Forms.Padding(4)
        Me.ModuleHelp.Size = New System.Drawing.Size(1228, 762)
        Me.ModuleHelp.TabIndex = 13
        Me.ModuleHelp.Text = "Help"
        '
        'DataGridViewComboBoxColumn1
        '
        Me.DataGridViewComboBoxColumn1.HeaderText = "Land Use Type"
        Me.DataGridViewComboBoxColumn1.Name = "DataGridViewComboBoxColumn1"
        Me.DataGridViewComboBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn1.Width = 180
        '
        'DataGridViewComboBoxColumn2
        '
        Me.DataGridViewComboBoxColumn2.HeaderText = "Land Use Subtype"
        Me.DataGridViewComboBoxColumn2.Name = "DataGridViewComboBoxColumn2"
        Me.DataGridViewComboBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn2.Width = 280
        '
        'DataGridViewComboBoxColumn3
        '
        Me.DataGridViewComboBoxColumn3.HeaderText = "Size Metric"
        Me.DataGridViewComboBoxColumn3.Name = "DataGridViewComboBoxColumn3"
        Me.DataGridViewComboBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn3.Width = 190
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(87, 232)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(118, 13)
        Me.Label30.TabIndex = 86
        Me.Label30.Text = "Material Silt Content (%)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(87, 193)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(151, 13)
        Me.Label31.TabIndex = 85
        Me.Label31.Text = "Average Vehicle Weight (tons)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(87, 160)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(127, 13)
        Me.Label32.TabIndex = 84
        Me.Label32.Text = "Road Silt Roading (g/m2)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(87, 266)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(135, 13)
        Me.Label35.TabIndex = 87
        Me.Label35.Text = "Mean Vehicle Speed (mph)"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(265, 157)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(121, 22)
        Me.TextBox13.TabIndex = 83
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(265, 190)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(121, 22)
        Me.TextBox14.TabIndex = 82
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(265, 229)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(121, 22)
        Me.TextBox15.TabIndex = 81
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(265, 263)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(121, 22)
        Me.TextBox17.TabIndex = 80
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(265, 128)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(121, 22)
        Me.TextBox18.TabIndex = 79
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(87, 131)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(43, 13)
        Me.Label36.TabIndex = 78
        Me.Label36.Text = "% Pave"
        '
        'Button117
        '
        Me.Button117.Location = New System.Drawing.Point(929, 512)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(66, 23)
        Me.Button117.TabIndex = 71
        Me.Button117.Text = "Next >>"
        Me.Button117.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.RichTextBox20)
        Me.GroupBox24.Location = New System.Drawing.Point(6, 541)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(1004, 72)
        Me.GroupBox24.TabIndex = 51
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Remarks"
        '
        'RichTextBox20
        '
        Me.RichTextBox20.Location = New System.Drawing.Point(5, 17)
        Me.RichTextBox20.Name = "RichTextBox20"
        Me.RichTextBox20.Size = New System.Drawing.Size(992, 46)
        Me.RichTextBox20.TabIndex = 32
        Me.RichTextBox20.Text = ""
        '
        'Button118
        '
        Me.Button118.Location = New System.Drawing.Point(844, 512)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(66, 23)
        Me.Button118.TabIndex = 70
        Me.Button118.Text = "< Previous"
        Me.Button118.UseVisualStyleBackColor = True
        '
        'Button119
        '
        Me.Button119.Location = New System.Drawing.Point(750, 19)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(104, 26)
        Me.Button119.TabIndex = 50
        Me.Button119.Text = "Cancel"
        Me.Button119.UseVisualStyleBackColor = True
        '
        'Button120
        '
        Me.Button120.Location = New System.Drawing.Point(964, 541)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(35, 23)
        Me.Button120.TabIndex = 49
        Me.Button120.Text = ">"
        Me.Button120.UseVisualStyleBackColor = True
        '
        'Button121
        '
        Me.Button121.Location = New System.Drawing.Point(923, 541)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(35, 23)
        Me.Button121.TabIndex = 48
        Me.Button121.Text = "<"
        Me.Button121.UseVisualStyleBackColor = True
        '
        'Button122
        '
        Me.Button122.Location = New System.Drawing.Point(597, 19)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(104, 26)
        Me.Button122.TabIndex = 47
        Me.Button122.Text = "Import csv file"
        Me.Button122.UseVisualStyleBackColor = True
        '
        'Button123
        '
        Me.Button123.Location = New System.Drawing.Point(900, 19)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(104, 26)
        Me.Button123.TabIndex = 46
        Me.Button123.Text = "Reset to Default"
        Me.Button123.UseVisualStyleBackColor = True
        '
        'TabControl6
        '
        Me.TabControl6.Controls.Add(Me.TabPage29)
        Me.TabControl6.Controls.Add(Me.TabPage30)
        Me.TabControl6.Location = New System.Drawing.Point(16, 55)
        Me.TabControl6.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(1365, 834)
        Me.TabControl6.TabIndex = 102
        '
        'TabPage29
        '
        Me.TabPage29.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage29.Controls.Add(Me.DataGridView17)
        Me.TabPage29.Controls.Add(Me.GroupBox26)
        Me.TabPage29.Controls.Add(Me.Button8)
        Me.TabPage29.Controls.Add(Me.Button124)
        Me.TabPage29.Controls.Add(Me.Button125)
        Me.TabPage29.Controls.Add(Me.Button126)
        Me.TabPage29.Controls.Add(Me.Button127)
        Me.TabPage29.Location = New System.Drawing.Point(4, 25)
        Me.TabPage29.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage29.Size = New System.Drawing.Size(1357, 805)
        Me.TabPage29.TabIndex = 0
        Me.TabPage29.Text = "Land Use Change"
        '
        'DataGridView17
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView17.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView17.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView17.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView17.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView17.Location = New System.Drawing.Point(13, 71)
        Me.DataGridView17.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView17.Name = "DataGridView17"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView17.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView17.RowTemplate.Height = 24
        Me.DataGridView17.Size = New System.Drawing.Size(1124, 529)
        Me.DataGridView17.TabIndex = 79
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn1.HeaderText = "Vegetation Land Use Type"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 200
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Vegetation Land Use SubType"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Initial Acres"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Final Acres"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Annual CO2 accumulation per acre (tonnes CO2/year)"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.RichTextBox25)
        Me.GroupBox26.Location = New System.Drawing.Point(7, 678)
        Me.GroupBox26.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox26.Size = New System.Drawing.Size(1344, 112)
        Me.GroupBox26.TabIndex = 69
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Remarks"
        '
        'RichTextBox25
        '
        Me.RichTextBox25.Location = New System.Drawing.Point(11, 22)
        Me.RichTextBox25.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox25.Name = "RichTextBox25"
        Me.RichTextBox25.Size = New System.Drawing.Size(1321, 78)
        Me.RichTextBox25.TabIndex = 32
        Me.RichTextBox25.Text = ""
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(1233, 642)
        Me.Button8.Margin = New System.Windows.Forms.Padding(4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(88, 28)
        Me.Button8.TabIndex = 67
        Me.Button8.Text = "Next >>"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button124
        '
        Me.Button124.Location = New System.Drawing.Point(1133, 642)
        Me.Button124.Margin = New System.Windows.Forms.Padding(4)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(88, 28)
        Me.Button124.TabIndex = 66
        Me.Button124.Text = "< Previous"
        Me.Button124.UseVisualStyleBackColor = True
        '
        'Button125
        '
        Me.Button125.Location = New System.Drawing.Point(999, 26)
        Me.Button125.Margin = New System.Windows.Forms.Padding(4)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(139, 32)
        Me.Button125.TabIndex = 42
        Me.Button125.Text = "Cancel"
        Me.Button125.UseVisualStyleBackColor = True
        '
        'Button126
        '
        Me.Button126.Location = New System.Drawing.Point(665, 26)
        Me.Button126.Margin = New System.Windows.Forms.Padding(4)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(139, 32)
        Me.Button126.TabIndex = 39
        Me.Button126.Text = "Import csv"
        Me.Button126.UseVisualStyleBackColor = True
        '
        'Button127
        '
        Me.Button127.Location = New System.Drawing.Point(832, 26)
        Me.Button127.Margin = New System.Windows.Forms.Padding(4)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(139, 32)
        Me.Button127.TabIndex = 38
        Me.Button127.Text = "Default"
        Me.Button127.UseVisualStyleBackColor = True
        '
        'TabPage30
        '
        Me.TabPage30.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage30.Controls.Add(Me.DataGridView18)
        Me.TabPage30.Controls.Add(Me.GroupBox25)
        Me.TabPage30.Controls.Add(Me.Button128)
        Me.TabPage30.Controls.Add(Me.Button129)
        Me.TabPage30.Controls.Add(Me.Button130)
        Me.TabPage30.Controls.Add(Me.Button131)
        Me.TabPage30.Controls.Add(Me.Button132)
        Me.TabPage30.Location = New System.Drawing.Point(4, 25)
        Me.TabPage30.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage30.Size = New System.Drawing.Size(1357, 805)
        Me.TabPage30.TabIndex = 3
        Me.TabPage30.Text = "Sequestration"
        '
        'DataGridView18
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView18.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView18.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView18.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn9})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView18.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView18.Location = New System.Drawing.Point(13, 71)
        Me.DataGridView18.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView18.Name = "DataGridView18"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView18.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView18.RowTemplate.Height = 24
        Me.DataGridView18.Size = New System.Drawing.Size(791, 529)
        Me.DataGridView18.TabIndex = 86
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Broad Species Class"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 200
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Number of New Tree"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 150
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Annual CO2 accumulation per tree (tonnes CO2/year)"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn9.Width = 200
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.RichTextBox35)
        Me.GroupBox25.Location = New System.Drawing.Point(7, 678)
        Me.GroupBox25.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox25.Size = New System.Drawing.Size(1344, 112)
        Me.GroupBox25.TabIndex = 85
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Remarks"
        '
        'RichTextBox35
        '
        Me.RichTextBox35.Location = New System.Drawing.Point(11, 22)
        Me.RichTextBox35.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox35.Name = "RichTextBox35"
        Me.RichTextBox35.Size = New System.Drawing.Size(1321, 78)
        Me.RichTextBox35.TabIndex = 32
        Me.RichTextBox35.Text = ""
        '
        'Button128
        '
        Me.Button128.Location = New System.Drawing.Point(1233, 642)
        Me.Button128.Margin = New System.Windows.Forms.Padding(4)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(88, 28)
        Me.Button128.TabIndex = 84
        Me.Button128.Text = "Next >>"
        Me.Button128.UseVisualStyleBackColor = True
        '
        'Button129
        '
        Me.Button129.Location = New System.Drawing.Point(1133, 642)
        Me.Button129.Margin = New System.Windows.Forms.Padding(4)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(88, 28)
        Me.Button129.TabIndex = 83
        Me.Button129.Text = "< Previous"
        Me.Button129.UseVisualStyleBackColor = True
        '
        'Button130
        '
        Me.Button130.Location = New System.Drawing.Point(665, 26)
        Me.Button130.Margin = New System.Windows.Forms.Padding(4)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(139, 32)
        Me.Button130.TabIndex = 82
        Me.Button130.Text = "Cancel"
        Me.Button130.UseVisualStyleBackColor = True
        '
        'Button131
        '
        Me.Button131.Location = New System.Drawing.Point(332, 26)
        Me.Button131.Margin = New System.Windows.Forms.Padding(4)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(139, 32)
        Me.Button131.TabIndex = 81
        Me.Button131.Text = "Import csv"
        Me.Button131.UseVisualStyleBackColor = True
        '
        'Button132
        '
        Me.Button132.Location = New System.Drawing.Point(499, 26)
        Me.Button132.Margin = New System.Windows.Forms.Padding(4)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(139, 32)
        Me.Button132.TabIndex = 80
        Me.Button132.Text = "Default"
        Me.Button132.UseVisualStyleBackColor = True
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(13, 12)
        Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(116, 25)
        Me.Label122.TabIndex = 101
        Me.Label122.Text = "Vegetation"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.RichTextBox21)
        Me.GroupBox27.Location = New System.Drawing.Point(37, 773)
        Me.GroupBox27.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox27.Size = New System.Drawing.Size(1339, 98)
        Me.GroupBox27.TabIndex = 99
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Remarks"
        '
        'RichTextBox21
        '
        Me.RichTextBox21.Location = New System.Drawing.Point(8, 17)
        Me.RichTextBox21.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox21.Name = "RichTextBox21"
        Me.RichTextBox21.Size = New System.Drawing.Size(1321, 74)
        Me.RichTextBox21.TabIndex = 32
        Me.RichTextBox21.Text = ""
        '
        'Button133
        '
        Me.Button133.Location = New System.Drawing.Point(1247, 720)
        Me.Button133.Margin = New System.Windows.Forms.Padding(4)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(88, 28)
        Me.Button133.TabIndex = 98
        Me.Button133.Text = "Next >>"
        Me.Button133.UseVisualStyleBackColor = True
        '
        'Button134
        '
        Me.Button134.Location = New System.Drawing.Point(1133, 720)
        Me.Button134.Margin = New System.Windows.Forms.Padding(4)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(88, 28)
        Me.Button134.TabIndex = 97
        Me.Button134.Text = "< Previous"
        Me.Button134.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(392, 662)
        Me.Button11.Margin = New System.Windows.Forms.Padding(4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(157, 32)
        Me.Button11.TabIndex = 42
        Me.Button11.Text = "Calculate Population"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(252, 704)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(124, 22)
        Me.TextBox3.TabIndex = 41
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(252, 667)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(124, 22)
        Me.TextBox2.TabIndex = 40
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(53, 708)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(149, 17)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Employment (optional)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(53, 671)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 17)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "Population"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 12)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 25)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Land Use"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RichTextBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 775)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(1369, 112)
        Me.GroupBox1.TabIndex = 36
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Remarks"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(11, 22)
        Me.RichTextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(1345, 78)
        Me.RichTextBox2.TabIndex = 32
        Me.RichTextBox2.Text = ""
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(1219, 41)
        Me.Button14.Margin = New System.Windows.Forms.Padding(4)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(139, 32)
        Me.Button14.TabIndex = 35
        Me.Button14.Text = "Cancel"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(1233, 738)
        Me.Button15.Margin = New System.Windows.Forms.Padding(4)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(88, 28)
        Me.Button15.TabIndex = 34
        Me.Button15.Text = "Next >>"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(1133, 738)
        Me.Button51.Margin = New System.Windows.Forms.Padding(4)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(88, 28)
        Me.Button51.TabIndex = 33
        Me.Button51.Text = "< Previous"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button159
        '
        Me.Button159.Location = New System.Drawing.Point(885, 41)
        Me.Button159.Margin = New System.Windows.Forms.Padding(4)
        Me.Button159.Name = "Button159"
        Me.Button159.Size = New System.Drawing.Size(139, 32)
        Me.Button159.TabIndex = 5
        Me.Button159.Text = "Import csv"
        Me.Button159.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView2.Location = New System.Drawing.Point(33, 86)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView2.Name = "DataGridView2"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView2.RowTemplate.Height = 24
        Me.DataGridView2.Size = New System.Drawing.Size(1324, 551)
        Me.DataGridView2.TabIndex = 2
        '
        'Column1
        '
        Me.Column1.HeaderText = "Land Use Type"
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column1.Width = 180
        '
        'Column2
        '
        Me.Column2.HeaderText = "Land Use Subtype"
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column2.Width = 280
        '
        'Column3
        '
        Me.Column3.HeaderText = "Size Metric"
        Me.Column3.Name = "Column3"
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column3.Width = 190
        '
        'Column4
        '
        Me.Column4.HeaderText = "Unit Amount"
        Me.Column4.Name = "Column4"
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Column5
        '
        Me.Column5.HeaderText = "Lot Acreage"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "Square Feet"
        Me.Column6.Name = "Column6"
        '
        'Button161
        '
        Me.Button161.Location = New System.Drawing.Point(1052, 41)
        Me.Button161.Margin = New System.Windows.Forms.Padding(4)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(139, 32)
        Me.Button161.TabIndex = 3
        Me.Button161.Text = "Default"
        Me.Button161.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Panel1.Controls.Add(Me.CascadeDefaultsCheckbox)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1242, 30)
        Me.Panel1.TabIndex = 40
        '
        'CascadeDefaultsCheckbox
        '
        Me.CascadeDefaultsCheckbox.AutoSize = True
        Me.CascadeDefaultsCheckbox.Checked = True
        Me.CascadeDefaultsCheckbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CascadeDefaultsCheckbox.Location = New System.Drawing.Point(1059, 6)
        Me.CascadeDefaultsCheckbox.Name = "CascadeDefaultsCheckbox"
        Me.CascadeDefaultsCheckbox.Size = New System.Drawing.Size(151, 21)
        Me.CascadeDefaultsCheckbox.TabIndex = 57
        Me.CascadeDefaultsCheckbox.Text = "Cascade Defaults"
        Me.CascadeDefaultsCheckbox.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Panel2.Location = New System.Drawing.Point(0, 40)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(10, 780)
        Me.Panel2.TabIndex = 41
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Panel4.Location = New System.Drawing.Point(0, 810)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1240, 10)
        Me.Panel4.TabIndex = 41
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Panel3.Location = New System.Drawing.Point(1230, 40)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(10, 780)
        Me.Panel3.TabIndex = 42
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(380, 70)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(552, 18)
        Me.ProgressBar1.TabIndex = 43
        Me.ProgressBar1.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "Unit Amount"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn17.Width = 84
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "Lot Acreage"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 84
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "Square Feet"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 84
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "Phase Name"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 200
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "% Pave Worker"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 70
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "% Pave Vendor"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 70
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "% Pave Hauling"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 70
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "Road Silt Loading (g/m2)"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 150
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "Material Silt Content (%)"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 150
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "Average Vehicle Weight (tons)"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn26.Width = 120
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "Mean Vehicle Speed (mph)"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 120
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "Phase Name"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 250
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn29.Width = 105
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "Phase Name"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Width = 200
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "Equipment Type"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 200
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = "Vehicle Speed (mph)"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Width = 105
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "Acres of Grading"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 115
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.HeaderText = "Material Moisture Content (%)"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Width = 110
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.HeaderText = "Material Silt Content (%)"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 110
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.HeaderText = "Throughput of Materials (tons)"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 110
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.HeaderText = "Phase Name"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Width = 200
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.HeaderText = "Year"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Width = 46
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.HeaderText = "Residential Interior Emission Factor"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Width = 88
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.HeaderText = "Residential Interior Area (sqft)"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Width = 88
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.HeaderText = "Residential Exterior Emission Factor"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn41.Width = 88
        '
        'DataGridViewTextBoxColumn42
        '
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn42.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn42.HeaderText = "Residential Exterior Area (sqft)"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Width = 88
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.HeaderText = "Non-residential Interior Emission Factor"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn43.Width = 88
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.HeaderText = "Non-residential Interior Area (sqft)"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 88
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.HeaderText = "Non-residential Exterior Emission Factor"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Width = 88
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.HeaderText = "Non-residential Exterior Area (sqft)"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Width = 88
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.HeaderText = "Land Use Subtype"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Width = 200
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.HeaderText = "Weekday Trip Rate (trip/day)"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 90
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.HeaderText = "Saturday Trip Rate (trip/day)"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Width = 90
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.HeaderText = "Sunday Trip Rate (trip/day)"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Width = 90
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.HeaderText = "Residential Home-Work Trip Length (miles)"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.HeaderText = "Residential Home-Shop Trip Length (miles)"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.HeaderText = "Residential Home-Other Trip Length (miles)"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.HeaderText = "Non-residential Commute Trip Length (miles)"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.HeaderText = "Non-residential Work Trip Length (miles)"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.HeaderText = "Non-residential Non-work Trip Length (miles)"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.HeaderText = "Primary Trip (%)"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.HeaderText = "Diverted Trip (%)"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.HeaderText = "Pass-By Trip (%)"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.HeaderText = "Residential Home-Work TripType (%)"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.HeaderText = "Residential Home-Shop TripType (%)"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.HeaderText = "Residential Home-Other TripType (%)"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.Width = 163
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.HeaderText = "Non-residential Commute TripType (%)"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.Width = 163
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.HeaderText = "Non-residential Work TripType (%)"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.Width = 60
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.HeaderText = "Non-residential Non-work TripType (%)"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.Width = 60
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.HeaderText = "Emission Type"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.Width = 163
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.HeaderText = "LDA"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.Width = 60
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.HeaderText = "LDT1"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.Width = 60
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.HeaderText = "LDT2"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.Width = 60
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.HeaderText = "MDV"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.Width = 60
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.HeaderText = "LHD1"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.Width = 60
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.HeaderText = "LHD2"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.Width = 60
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.HeaderText = "MHD"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.Width = 60
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.HeaderText = "HHD"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.Width = 60
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.HeaderText = "OBUS"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.Width = 60
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.HeaderText = "UBUS"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.Width = 60
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.HeaderText = "MCY"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.Width = 60
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.HeaderText = "SBUS"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.Width = 60
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.HeaderText = "MH"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.Width = 60
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.HeaderText = "Residential Land Use Subtype"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.Width = 200
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.HeaderText = "Wood Stove (%)"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.Width = 110
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.HeaderText = "Wood Hearth (%)"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.Width = 115
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.HeaderText = "Natural Gas (%)"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.Width = 105
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.HeaderText = "Propane (%)"
    End Sub

End Class
