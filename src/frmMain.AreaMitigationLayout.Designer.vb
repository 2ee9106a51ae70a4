Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.GroupBox53.Controls.Add(Me.Label96)
        Me.GroupBox53.Controls.Add(Me.txtDefaultEncourageTelecommutingPercentEmployee4_40PR)
        Me.GroupBox53.Controls.Add(Me.Label116)
        Me.GroupBox53.Controls.Add(Me.Label95)
        Me.GroupBox53.Controls.Add(Me.txtProvideRideSharingProgramPercentEmployee)
        Me.GroupBox53.Controls.Add(Me.txtDefaultEncourageTelecommutingPercentEmployee9_80PR)
        Me.GroupBox53.Controls.Add(Me.chkProvideRideSharingProgramCheck)
        Me.GroupBox53.Controls.Add(Me.txtImplementTripReductionProgramPercentReduction)
        Me.GroupBox53.Controls.Add(Me.Label115)
        Me.GroupBox53.Controls.Add(Me.txtDefaultWorkplaceParkingChargePercentReduction)
        Me.GroupBox53.Controls.Add(Me.txtEmployeeVanpoolPercentEmployee)
        Me.GroupBox53.Controls.Add(Me.cbxImplementTripReductionProgramType)
        Me.GroupBox53.Controls.Add(Me.txtEmployeeVanpoolPercentModeShare)
        Me.GroupBox53.Controls.Add(Me.cbxEncourageTelecommutingPercentEmployee1_5days)
        Me.GroupBox53.Controls.Add(Me.txtDefaultImplementEmployeeParkingCashOutPercentReduction)
        Me.GroupBox53.Controls.Add(Me.chkEmployeeVanpoolCheck)
        Me.GroupBox53.Controls.Add(Me.cbxEncourageTelecommutingPercentEmployee4_40)
        Me.GroupBox53.Controls.Add(Me.Label113)
        Me.GroupBox53.Controls.Add(Me.txtDefaultImplementTripReductionProgramPercentReduction)
        Me.GroupBox53.Controls.Add(Me.txtMarketCommuteTripReductionOptionPercentEmployee)
        Me.GroupBox53.Controls.Add(Me.cbxEncourageTelecommutingPercentEmployee9_80)
        Me.GroupBox53.Controls.Add(Me.chkMarketCommuteTripReductionOptionCheck)
        Me.GroupBox53.Controls.Add(Me.txtDefaultTransitSubsidyDailySubsidyPercentReduction)
        Me.GroupBox53.Controls.Add(Me.chkTransitSubsidyCheck)
        Me.GroupBox53.Controls.Add(Me.txtTransitSubsidyPercentEmployee)
        Me.GroupBox53.Controls.Add(Me.txtEncourageTelecommutingPercentEmployee1_5daysPR)
        Me.GroupBox53.Controls.Add(Me.Label97)
        Me.GroupBox53.Controls.Add(Me.txtEncourageTelecommutingPercentEmployee4_40PR)
        Me.GroupBox53.Controls.Add(Me.Label98)
        Me.GroupBox53.Controls.Add(Me.txtEncourageTelecommutingPercentEmployee9_80PR)
        Me.GroupBox53.Controls.Add(Me.chkImplementEmployeeParkingCashOutCheck)
        Me.GroupBox53.Controls.Add(Me.txtImplementEmployeeParkingCashOutPercentEmployee)
        Me.GroupBox53.Controls.Add(Me.cbxWorkplaceParkingChargeCost)
        Me.GroupBox53.Controls.Add(Me.Label99)
        Me.GroupBox53.Controls.Add(Me.cbxTransitSubsidyDailySubsidyAmount)
        Me.GroupBox53.Controls.Add(Me.chkWorkplaceParkingChargeCheck)
        Me.GroupBox53.Controls.Add(Me.txtWorkplaceParkingChargePercentEmployee)
        Me.GroupBox53.Controls.Add(Me.Label100)
        Me.GroupBox53.Controls.Add(Me.Label101)
        Me.GroupBox53.Controls.Add(Me.txtTransitSubsidyDailySubsidyPercentReduction)
        Me.GroupBox53.Controls.Add(Me.txtImplementEmployeeParkingCashOutPercentReduction)
        Me.GroupBox53.Controls.Add(Me.txtWorkplaceParkingChargePercentReduction)
        Me.GroupBox53.Controls.Add(Me.chkEncourageTelecommutingCheck)
        Me.GroupBox53.Controls.Add(Me.Label110)
        Me.GroupBox53.Controls.Add(Me.Label111)
        Me.GroupBox53.Controls.Add(Me.Label112)
        Me.GroupBox53.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox53.Location = New System.Drawing.Point(15, 5)
        Me.GroupBox53.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox53.Size = New System.Drawing.Size(1170, 407)
        Me.GroupBox53.TabIndex = 217
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "Commute Trip"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.Red
        Me.Label163.Location = New System.Drawing.Point(814, 321)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(76, 20)
        Me.Label163.TabIndex = 256
        Me.Label163.Text = "[TRT-3]"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.Red
        Me.Label162.Location = New System.Drawing.Point(814, 230)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(87, 20)
        Me.Label162.TabIndex = 255
        Me.Label162.Text = "[TRT-11]"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Red
        Me.Label161.Location = New System.Drawing.Point(814, 167)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(76, 20)
        Me.Label161.TabIndex = 254
        Me.Label161.Text = "[TRT-7]"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.Red
        Me.Label160.Location = New System.Drawing.Point(955, 39)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(76, 20)
        Me.Label160.TabIndex = 253
        Me.Label160.Text = "[TRT-6]"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.Red
        Me.Label158.Location = New System.Drawing.Point(316, 297)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(87, 20)
        Me.Label158.TabIndex = 251
        Me.Label158.Text = "[TRT-14]"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.Red
        Me.Label157.Location = New System.Drawing.Point(358, 230)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(87, 20)
        Me.Label157.TabIndex = 250
        Me.Label157.Text = "[TRT-15]"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Red
        Me.Label156.Location = New System.Drawing.Point(316, 139)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(76, 20)
        Me.Label156.TabIndex = 249
        Me.Label156.Text = "[TRT-4]"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.Red
        Me.Label155.Location = New System.Drawing.Point(316, 39)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(139, 20)
        Me.Label155.TabIndex = 248
        Me.Label155.Text = "[TRT-1, TRT-2]"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label55.Location = New System.Drawing.Point(527, 295)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(171, 17)
        Me.Label55.TabIndex = 217
        Me.Label55.Text = "% vanpool mode share"
        '
        'chkImplementTripReductionProgramCheck
        '
        Me.chkImplementTripReductionProgramCheck.AutoSize = True
        Me.chkImplementTripReductionProgramCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkImplementTripReductionProgramCheck.Location = New System.Drawing.Point(38, 39)
        Me.chkImplementTripReductionProgramCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkImplementTripReductionProgramCheck.Name = "chkImplementTripReductionProgramCheck"
        Me.chkImplementTripReductionProgramCheck.Size = New System.Drawing.Size(275, 21)
        Me.chkImplementTripReductionProgramCheck.TabIndex = 145
        Me.chkImplementTripReductionProgramCheck.Text = "Implement Trip Reduction Program"
        Me.chkImplementTripReductionProgramCheck.UseVisualStyleBackColor = True
        '
        'txtDefaultProvideRideSharingProgramPercentReduction
        '
        Me.txtDefaultProvideRideSharingProgramPercentReduction.Location = New System.Drawing.Point(883, 372)
        Me.txtDefaultProvideRideSharingProgramPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultProvideRideSharingProgramPercentReduction.Name = "txtDefaultProvideRideSharingProgramPercentReduction"
        Me.txtDefaultProvideRideSharingProgramPercentReduction.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultProvideRideSharingProgramPercentReduction.TabIndex = 216
        Me.txtDefaultProvideRideSharingProgramPercentReduction.Visible = False
        '
        'txtImplementTripReductionProgramPercentEmployee
        '
        Me.txtImplementTripReductionProgramPercentEmployee.Location = New System.Drawing.Point(243, 69)
        Me.txtImplementTripReductionProgramPercentEmployee.Margin = New System.Windows.Forms.Padding(4)
        Me.txtImplementTripReductionProgramPercentEmployee.Name = "txtImplementTripReductionProgramPercentEmployee"
        Me.txtImplementTripReductionProgramPercentEmployee.Size = New System.Drawing.Size(96, 24)
        Me.txtImplementTripReductionProgramPercentEmployee.TabIndex = 142
        '
        'txtDefaultEmployeeVanpoolPercentModeShare
        '
        Me.txtDefaultEmployeeVanpoolPercentModeShare.Location = New System.Drawing.Point(935, 268)
        Me.txtDefaultEmployeeVanpoolPercentModeShare.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultEmployeeVanpoolPercentModeShare.Name = "txtDefaultEmployeeVanpoolPercentModeShare"
        Me.txtDefaultEmployeeVanpoolPercentModeShare.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultEmployeeVanpoolPercentModeShare.TabIndex = 207
        Me.txtDefaultEmployeeVanpoolPercentModeShare.Visible = False
        '
        'txtDefaultCommuteProjectSetting
        '
        Me.txtDefaultCommuteProjectSetting.Location = New System.Drawing.Point(349, 35)
        Me.txtDefaultCommuteProjectSetting.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultCommuteProjectSetting.Name = "txtDefaultCommuteProjectSetting"
        Me.txtDefaultCommuteProjectSetting.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultCommuteProjectSetting.TabIndex = 208
        Me.txtDefaultCommuteProjectSetting.Visible = False
        '
        'txtProvideRideSharingProgramPercentReduction
        '
        Me.txtProvideRideSharingProgramPercentReduction.Location = New System.Drawing.Point(857, 361)
        Me.txtProvideRideSharingProgramPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtProvideRideSharingProgramPercentReduction.Name = "txtProvideRideSharingProgramPercentReduction"
        Me.txtProvideRideSharingProgramPercentReduction.Size = New System.Drawing.Size(96, 24)
        Me.txtProvideRideSharingProgramPercentReduction.TabIndex = 199
        Me.txtProvideRideSharingProgramPercentReduction.Visible = False
        '
        'txtCommuteProjectSetting
        '
        Me.txtCommuteProjectSetting.Location = New System.Drawing.Point(243, 35)
        Me.txtCommuteProjectSetting.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCommuteProjectSetting.Name = "txtCommuteProjectSetting"
        Me.txtCommuteProjectSetting.Size = New System.Drawing.Size(96, 24)
        Me.txtCommuteProjectSetting.TabIndex = 201
        Me.txtCommuteProjectSetting.Visible = False
        '
        'txtDefaultEncourageTelecommutingPercentEmployee1_5daysPR
        '
        Me.txtDefaultEncourageTelecommutingPercentEmployee1_5daysPR.Location = New System.Drawing.Point(1040, 135)
        Me.txtDefaultEncourageTelecommutingPercentEmployee1_5daysPR.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultEncourageTelecommutingPercentEmployee1_5daysPR.Name = "txtDefaultEncourageTelecommutingPercentEmployee1_5daysPR"
        Me.txtDefaultEncourageTelecommutingPercentEmployee1_5daysPR.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultEncourageTelecommutingPercentEmployee1_5daysPR.TabIndex = 215
        Me.txtDefaultEncourageTelecommutingPercentEmployee1_5daysPR.Visible = False
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label96.Location = New System.Drawing.Point(61, 69)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(145, 17)
        Me.Label96.TabIndex = 143
        Me.Label96.Text = "% employee eligible"
        '
        'txtDefaultEncourageTelecommutingPercentEmployee4_40PR
        '
        Me.txtDefaultEncourageTelecommutingPercentEmployee4_40PR.Location = New System.Drawing.Point(1040, 105)
        Me.txtDefaultEncourageTelecommutingPercentEmployee4_40PR.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultEncourageTelecommutingPercentEmployee4_40PR.Name = "txtDefaultEncourageTelecommutingPercentEmployee4_40PR"
        Me.txtDefaultEncourageTelecommutingPercentEmployee4_40PR.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultEncourageTelecommutingPercentEmployee4_40PR.TabIndex = 214
        Me.txtDefaultEncourageTelecommutingPercentEmployee4_40PR.Visible = False
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label116.Location = New System.Drawing.Point(527, 353)
        Me.Label116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(145, 17)
        Me.Label116.TabIndex = 177
        Me.Label116.Text = "% employee eligible"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label95.Location = New System.Drawing.Point(64, 104)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(106, 17)
        Me.Label95.TabIndex = 147
        Me.Label95.Text = "Program Type"
        '
        'txtProvideRideSharingProgramPercentEmployee
        '
        Me.txtProvideRideSharingProgramPercentEmployee.Location = New System.Drawing.Point(743, 353)
        Me.txtProvideRideSharingProgramPercentEmployee.Margin = New System.Windows.Forms.Padding(4)
        Me.txtProvideRideSharingProgramPercentEmployee.Name = "txtProvideRideSharingProgramPercentEmployee"
        Me.txtProvideRideSharingProgramPercentEmployee.Size = New System.Drawing.Size(96, 24)
        Me.txtProvideRideSharingProgramPercentEmployee.TabIndex = 176
        '
        'txtDefaultEncourageTelecommutingPercentEmployee9_80PR
        '
        Me.txtDefaultEncourageTelecommutingPercentEmployee9_80PR.Location = New System.Drawing.Point(1040, 73)
        Me.txtDefaultEncourageTelecommutingPercentEmployee9_80PR.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultEncourageTelecommutingPercentEmployee9_80PR.Name = "txtDefaultEncourageTelecommutingPercentEmployee9_80PR"
        Me.txtDefaultEncourageTelecommutingPercentEmployee9_80PR.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultEncourageTelecommutingPercentEmployee9_80PR.TabIndex = 213
        Me.txtDefaultEncourageTelecommutingPercentEmployee9_80PR.Visible = False
        '
        'chkProvideRideSharingProgramCheck
        '
        Me.chkProvideRideSharingProgramCheck.AutoSize = True
        Me.chkProvideRideSharingProgramCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkProvideRideSharingProgramCheck.Location = New System.Drawing.Point(505, 323)
        Me.chkProvideRideSharingProgramCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkProvideRideSharingProgramCheck.Name = "chkProvideRideSharingProgramCheck"
        Me.chkProvideRideSharingProgramCheck.Size = New System.Drawing.Size(239, 21)
        Me.chkProvideRideSharingProgramCheck.TabIndex = 175
        Me.chkProvideRideSharingProgramCheck.Text = "Provide Ride Sharing Program"
        Me.chkProvideRideSharingProgramCheck.UseVisualStyleBackColor = True
        '
        'txtImplementTripReductionProgramPercentReduction
        '
        Me.txtImplementTripReductionProgramPercentReduction.Location = New System.Drawing.Point(347, 96)
        Me.txtImplementTripReductionProgramPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtImplementTripReductionProgramPercentReduction.Name = "txtImplementTripReductionProgramPercentReduction"
        Me.txtImplementTripReductionProgramPercentReduction.Size = New System.Drawing.Size(96, 24)
        Me.txtImplementTripReductionProgramPercentReduction.TabIndex = 183
        Me.txtImplementTripReductionProgramPercentReduction.Visible = False
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label115.Location = New System.Drawing.Point(527, 259)
        Me.Label115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(145, 17)
        Me.Label115.TabIndex = 174
        Me.Label115.Text = "% employee eligible"
        '
        'txtDefaultWorkplaceParkingChargePercentReduction
        '
        Me.txtDefaultWorkplaceParkingChargePercentReduction.Location = New System.Drawing.Point(382, 339)
        Me.txtDefaultWorkplaceParkingChargePercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultWorkplaceParkingChargePercentReduction.Name = "txtDefaultWorkplaceParkingChargePercentReduction"
        Me.txtDefaultWorkplaceParkingChargePercentReduction.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultWorkplaceParkingChargePercentReduction.TabIndex = 212
        Me.txtDefaultWorkplaceParkingChargePercentReduction.Visible = False
        '
        'txtEmployeeVanpoolPercentEmployee
        '
        Me.txtEmployeeVanpoolPercentEmployee.Location = New System.Drawing.Point(743, 259)
        Me.txtEmployeeVanpoolPercentEmployee.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmployeeVanpoolPercentEmployee.Name = "txtEmployeeVanpoolPercentEmployee"
        Me.txtEmployeeVanpoolPercentEmployee.Size = New System.Drawing.Size(96, 24)
        Me.txtEmployeeVanpoolPercentEmployee.TabIndex = 173
        '
        'cbxImplementTripReductionProgramType
        '
        Me.cbxImplementTripReductionProgramType.FormattingEnabled = True
        Me.cbxImplementTripReductionProgramType.Location = New System.Drawing.Point(195, 99)
        Me.cbxImplementTripReductionProgramType.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxImplementTripReductionProgramType.Name = "cbxImplementTripReductionProgramType"
        Me.cbxImplementTripReductionProgramType.Size = New System.Drawing.Size(144, 25)
        Me.cbxImplementTripReductionProgramType.TabIndex = 200
        '
        'txtEmployeeVanpoolPercentModeShare
        '
        Me.txtEmployeeVanpoolPercentModeShare.Location = New System.Drawing.Point(743, 295)
        Me.txtEmployeeVanpoolPercentModeShare.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmployeeVanpoolPercentModeShare.Name = "txtEmployeeVanpoolPercentModeShare"
        Me.txtEmployeeVanpoolPercentModeShare.Size = New System.Drawing.Size(96, 24)
        Me.txtEmployeeVanpoolPercentModeShare.TabIndex = 172
        Me.txtEmployeeVanpoolPercentModeShare.Visible = False
        '
        'cbxEncourageTelecommutingPercentEmployee1_5days
        '
        Me.cbxEncourageTelecommutingPercentEmployee1_5days.FormattingEnabled = True
        Me.cbxEncourageTelecommutingPercentEmployee1_5days.Location = New System.Drawing.Point(827, 129)
        Me.cbxEncourageTelecommutingPercentEmployee1_5days.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxEncourageTelecommutingPercentEmployee1_5days.Name = "cbxEncourageTelecommutingPercentEmployee1_5days"
        Me.cbxEncourageTelecommutingPercentEmployee1_5days.Size = New System.Drawing.Size(96, 25)
        Me.cbxEncourageTelecommutingPercentEmployee1_5days.TabIndex = 206
        '
        'txtDefaultImplementEmployeeParkingCashOutPercentReduction
        '
        Me.txtDefaultImplementEmployeeParkingCashOutPercentReduction.Location = New System.Drawing.Point(359, 268)
        Me.txtDefaultImplementEmployeeParkingCashOutPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultImplementEmployeeParkingCashOutPercentReduction.Name = "txtDefaultImplementEmployeeParkingCashOutPercentReduction"
        Me.txtDefaultImplementEmployeeParkingCashOutPercentReduction.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultImplementEmployeeParkingCashOutPercentReduction.TabIndex = 211
        Me.txtDefaultImplementEmployeeParkingCashOutPercentReduction.Visible = False
        '
        'chkEmployeeVanpoolCheck
        '
        Me.chkEmployeeVanpoolCheck.AutoSize = True
        Me.chkEmployeeVanpoolCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkEmployeeVanpoolCheck.Location = New System.Drawing.Point(505, 229)
        Me.chkEmployeeVanpoolCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkEmployeeVanpoolCheck.Name = "chkEmployeeVanpoolCheck"
        Me.chkEmployeeVanpoolCheck.Size = New System.Drawing.Size(216, 21)
        Me.chkEmployeeVanpoolCheck.TabIndex = 170
        Me.chkEmployeeVanpoolCheck.Text = "Employee Vanpool/Shuttle"
        Me.chkEmployeeVanpoolCheck.UseVisualStyleBackColor = True
        '
        'cbxEncourageTelecommutingPercentEmployee4_40
        '
        Me.cbxEncourageTelecommutingPercentEmployee4_40.FormattingEnabled = True
        Me.cbxEncourageTelecommutingPercentEmployee4_40.Location = New System.Drawing.Point(827, 99)
        Me.cbxEncourageTelecommutingPercentEmployee4_40.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxEncourageTelecommutingPercentEmployee4_40.Name = "cbxEncourageTelecommutingPercentEmployee4_40"
        Me.cbxEncourageTelecommutingPercentEmployee4_40.Size = New System.Drawing.Size(96, 25)
        Me.cbxEncourageTelecommutingPercentEmployee4_40.TabIndex = 205
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label113.Location = New System.Drawing.Point(527, 199)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(145, 17)
        Me.Label113.TabIndex = 169
        Me.Label113.Text = "% employee eligible"
        '
        'txtDefaultImplementTripReductionProgramPercentReduction
        '
        Me.txtDefaultImplementTripReductionProgramPercentReduction.Location = New System.Drawing.Point(359, 104)
        Me.txtDefaultImplementTripReductionProgramPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultImplementTripReductionProgramPercentReduction.Name = "txtDefaultImplementTripReductionProgramPercentReduction"
        Me.txtDefaultImplementTripReductionProgramPercentReduction.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultImplementTripReductionProgramPercentReduction.TabIndex = 209
        Me.txtDefaultImplementTripReductionProgramPercentReduction.Visible = False
        '
        'txtMarketCommuteTripReductionOptionPercentEmployee
        '
        Me.txtMarketCommuteTripReductionOptionPercentEmployee.Location = New System.Drawing.Point(743, 199)
        Me.txtMarketCommuteTripReductionOptionPercentEmployee.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMarketCommuteTripReductionOptionPercentEmployee.Name = "txtMarketCommuteTripReductionOptionPercentEmployee"
        Me.txtMarketCommuteTripReductionOptionPercentEmployee.Size = New System.Drawing.Size(96, 24)
        Me.txtMarketCommuteTripReductionOptionPercentEmployee.TabIndex = 168
        '
        'cbxEncourageTelecommutingPercentEmployee9_80
        '
        Me.cbxEncourageTelecommutingPercentEmployee9_80.FormattingEnabled = True
        Me.cbxEncourageTelecommutingPercentEmployee9_80.Location = New System.Drawing.Point(827, 69)
        Me.cbxEncourageTelecommutingPercentEmployee9_80.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxEncourageTelecommutingPercentEmployee9_80.Name = "cbxEncourageTelecommutingPercentEmployee9_80"
        Me.cbxEncourageTelecommutingPercentEmployee9_80.Size = New System.Drawing.Size(96, 25)
        Me.cbxEncourageTelecommutingPercentEmployee9_80.TabIndex = 204
        '
        'chkMarketCommuteTripReductionOptionCheck
        '
        Me.chkMarketCommuteTripReductionOptionCheck.AutoSize = True
        Me.chkMarketCommuteTripReductionOptionCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkMarketCommuteTripReductionOptionCheck.Location = New System.Drawing.Point(505, 169)
        Me.chkMarketCommuteTripReductionOptionCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkMarketCommuteTripReductionOptionCheck.Name = "chkMarketCommuteTripReductionOptionCheck"
        Me.chkMarketCommuteTripReductionOptionCheck.Size = New System.Drawing.Size(309, 21)
        Me.chkMarketCommuteTripReductionOptionCheck.TabIndex = 167
        Me.chkMarketCommuteTripReductionOptionCheck.Text = "Market Commute Trip Reduction Option"
        Me.chkMarketCommuteTripReductionOptionCheck.UseVisualStyleBackColor = True
        '
        'txtDefaultTransitSubsidyDailySubsidyPercentReduction
        '
        Me.txtDefaultTransitSubsidyDailySubsidyPercentReduction.Location = New System.Drawing.Point(210, 148)
        Me.txtDefaultTransitSubsidyDailySubsidyPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDefaultTransitSubsidyDailySubsidyPercentReduction.Name = "txtDefaultTransitSubsidyDailySubsidyPercentReduction"
        Me.txtDefaultTransitSubsidyDailySubsidyPercentReduction.Size = New System.Drawing.Size(96, 24)
        Me.txtDefaultTransitSubsidyDailySubsidyPercentReduction.TabIndex = 210
        Me.txtDefaultTransitSubsidyDailySubsidyPercentReduction.Visible = False
        '
        'chkTransitSubsidyCheck
        '
        Me.chkTransitSubsidyCheck.AutoSize = True
        Me.chkTransitSubsidyCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkTransitSubsidyCheck.Location = New System.Drawing.Point(38, 139)
        Me.chkTransitSubsidyCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkTransitSubsidyCheck.Name = "chkTransitSubsidyCheck"
        Me.chkTransitSubsidyCheck.Size = New System.Drawing.Size(140, 21)
        Me.chkTransitSubsidyCheck.TabIndex = 144
        Me.chkTransitSubsidyCheck.Text = "Transit Subsidy"
        Me.chkTransitSubsidyCheck.UseVisualStyleBackColor = True
        '
        'txtTransitSubsidyPercentEmployee
        '
        Me.txtTransitSubsidyPercentEmployee.Location = New System.Drawing.Point(349, 169)
        Me.txtTransitSubsidyPercentEmployee.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTransitSubsidyPercentEmployee.Name = "txtTransitSubsidyPercentEmployee"
        Me.txtTransitSubsidyPercentEmployee.Size = New System.Drawing.Size(96, 24)
        Me.txtTransitSubsidyPercentEmployee.TabIndex = 148
        '
        'txtEncourageTelecommutingPercentEmployee1_5daysPR
        '
        Me.txtEncourageTelecommutingPercentEmployee1_5daysPR.Location = New System.Drawing.Point(935, 135)
        Me.txtEncourageTelecommutingPercentEmployee1_5daysPR.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEncourageTelecommutingPercentEmployee1_5daysPR.Name = "txtEncourageTelecommutingPercentEmployee1_5daysPR"
        Me.txtEncourageTelecommutingPercentEmployee1_5daysPR.Size = New System.Drawing.Size(96, 24)
        Me.txtEncourageTelecommutingPercentEmployee1_5daysPR.TabIndex = 194
        Me.txtEncourageTelecommutingPercentEmployee1_5daysPR.Visible = False
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label97.Location = New System.Drawing.Point(61, 169)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(145, 17)
        Me.Label97.TabIndex = 149
        Me.Label97.Text = "% employee eligible"
        '
        'txtEncourageTelecommutingPercentEmployee4_40PR
        '
        Me.txtEncourageTelecommutingPercentEmployee4_40PR.Location = New System.Drawing.Point(935, 105)
        Me.txtEncourageTelecommutingPercentEmployee4_40PR.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEncourageTelecommutingPercentEmployee4_40PR.Name = "txtEncourageTelecommutingPercentEmployee4_40PR"
        Me.txtEncourageTelecommutingPercentEmployee4_40PR.Size = New System.Drawing.Size(96, 24)
        Me.txtEncourageTelecommutingPercentEmployee4_40PR.TabIndex = 192
        Me.txtEncourageTelecommutingPercentEmployee4_40PR.Visible = False
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label98.Location = New System.Drawing.Point(61, 199)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(243, 17)
        Me.Label98.TabIndex = 151
        Me.Label98.Text = "Daily Transit Subsidy Amount ($)"
        '
        'txtEncourageTelecommutingPercentEmployee9_80PR
        '
        Me.txtEncourageTelecommutingPercentEmployee9_80PR.Location = New System.Drawing.Point(935, 73)
        Me.txtEncourageTelecommutingPercentEmployee9_80PR.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEncourageTelecommutingPercentEmployee9_80PR.Name = "txtEncourageTelecommutingPercentEmployee9_80PR"
        Me.txtEncourageTelecommutingPercentEmployee9_80PR.Size = New System.Drawing.Size(96, 24)
        Me.txtEncourageTelecommutingPercentEmployee9_80PR.TabIndex = 190
        Me.txtEncourageTelecommutingPercentEmployee9_80PR.Visible = False
        '
        'chkImplementEmployeeParkingCashOutCheck
        '
        Me.chkImplementEmployeeParkingCashOutCheck.AutoSize = True
        Me.chkImplementEmployeeParkingCashOutCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkImplementEmployeeParkingCashOutCheck.Location = New System.Drawing.Point(38, 229)
        Me.chkImplementEmployeeParkingCashOutCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkImplementEmployeeParkingCashOutCheck.Name = "chkImplementEmployeeParkingCashOutCheck"
        Me.chkImplementEmployeeParkingCashOutCheck.Size = New System.Drawing.Size(317, 21)
        Me.chkImplementEmployeeParkingCashOutCheck.TabIndex = 152
        Me.chkImplementEmployeeParkingCashOutCheck.Text = "Implement Employee Parking ""Cash-Out"""
        Me.chkImplementEmployeeParkingCashOutCheck.UseVisualStyleBackColor = True
        '
        'txtImplementEmployeeParkingCashOutPercentEmployee
        '
        Me.txtImplementEmployeeParkingCashOutPercentEmployee.Location = New System.Drawing.Point(243, 259)
        Me.txtImplementEmployeeParkingCashOutPercentEmployee.Margin = New System.Windows.Forms.Padding(4)
        Me.txtImplementEmployeeParkingCashOutPercentEmployee.Name = "txtImplementEmployeeParkingCashOutPercentEmployee"
        Me.txtImplementEmployeeParkingCashOutPercentEmployee.Size = New System.Drawing.Size(96, 24)
        Me.txtImplementEmployeeParkingCashOutPercentEmployee.TabIndex = 153
        '
        'cbxWorkplaceParkingChargeCost
        '
        Me.cbxWorkplaceParkingChargeCost.FormattingEnabled = True
        Me.cbxWorkplaceParkingChargeCost.Location = New System.Drawing.Point(269, 359)
        Me.cbxWorkplaceParkingChargeCost.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxWorkplaceParkingChargeCost.Name = "cbxWorkplaceParkingChargeCost"
        Me.cbxWorkplaceParkingChargeCost.Size = New System.Drawing.Size(96, 25)
        Me.cbxWorkplaceParkingChargeCost.TabIndex = 203
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label99.Location = New System.Drawing.Point(61, 259)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(145, 17)
        Me.Label99.TabIndex = 154
        Me.Label99.Text = "% employee eligible"
        '
        'cbxTransitSubsidyDailySubsidyAmount
        '
        Me.cbxTransitSubsidyDailySubsidyAmount.FormattingEnabled = True
        Me.cbxTransitSubsidyDailySubsidyAmount.Location = New System.Drawing.Point(349, 199)
        Me.cbxTransitSubsidyDailySubsidyAmount.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxTransitSubsidyDailySubsidyAmount.Name = "cbxTransitSubsidyDailySubsidyAmount"
        Me.cbxTransitSubsidyDailySubsidyAmount.Size = New System.Drawing.Size(96, 25)
        Me.cbxTransitSubsidyDailySubsidyAmount.TabIndex = 202
        '
        'chkWorkplaceParkingChargeCheck
        '
        Me.chkWorkplaceParkingChargeCheck.AutoSize = True
        Me.chkWorkplaceParkingChargeCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkWorkplaceParkingChargeCheck.Location = New System.Drawing.Point(38, 299)
        Me.chkWorkplaceParkingChargeCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkWorkplaceParkingChargeCheck.Name = "chkWorkplaceParkingChargeCheck"
        Me.chkWorkplaceParkingChargeCheck.Size = New System.Drawing.Size(214, 21)
        Me.chkWorkplaceParkingChargeCheck.TabIndex = 155
        Me.chkWorkplaceParkingChargeCheck.Text = "Workplace Parking Charge"
        Me.chkWorkplaceParkingChargeCheck.UseVisualStyleBackColor = True
        '
        'txtWorkplaceParkingChargePercentEmployee
        '
        Me.txtWorkplaceParkingChargePercentEmployee.Location = New System.Drawing.Point(269, 329)
        Me.txtWorkplaceParkingChargePercentEmployee.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWorkplaceParkingChargePercentEmployee.Name = "txtWorkplaceParkingChargePercentEmployee"
        Me.txtWorkplaceParkingChargePercentEmployee.Size = New System.Drawing.Size(96, 24)
        Me.txtWorkplaceParkingChargePercentEmployee.TabIndex = 157
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label100.Location = New System.Drawing.Point(61, 329)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(145, 17)
        Me.Label100.TabIndex = 158
        Me.Label100.Text = "% employee eligible"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label101.Location = New System.Drawing.Point(61, 359)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(178, 17)
        Me.Label101.TabIndex = 159
        Me.Label101.Text = "Daily Parking Charge ($)"
        '
        'txtTransitSubsidyDailySubsidyPercentReduction
        '
        Me.txtTransitSubsidyDailySubsidyPercentReduction.Location = New System.Drawing.Point(195, 139)
        Me.txtTransitSubsidyDailySubsidyPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTransitSubsidyDailySubsidyPercentReduction.Name = "txtTransitSubsidyDailySubsidyPercentReduction"
        Me.txtTransitSubsidyDailySubsidyPercentReduction.Size = New System.Drawing.Size(96, 24)
        Me.txtTransitSubsidyDailySubsidyPercentReduction.TabIndex = 185
        Me.txtTransitSubsidyDailySubsidyPercentReduction.Visible = False
        '
        'txtImplementEmployeeParkingCashOutPercentReduction
        '
        Me.txtImplementEmployeeParkingCashOutPercentReduction.Location = New System.Drawing.Point(347, 259)
        Me.txtImplementEmployeeParkingCashOutPercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtImplementEmployeeParkingCashOutPercentReduction.Name = "txtImplementEmployeeParkingCashOutPercentReduction"
        Me.txtImplementEmployeeParkingCashOutPercentReduction.Size = New System.Drawing.Size(96, 24)
        Me.txtImplementEmployeeParkingCashOutPercentReduction.TabIndex = 187
        '
        'txtWorkplaceParkingChargePercentReduction
        '
        Me.txtWorkplaceParkingChargePercentReduction.Location = New System.Drawing.Point(373, 330)
        Me.txtWorkplaceParkingChargePercentReduction.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWorkplaceParkingChargePercentReduction.Name = "txtWorkplaceParkingChargePercentReduction"
        Me.txtWorkplaceParkingChargePercentReduction.Size = New System.Drawing.Size(96, 24)
        Me.txtWorkplaceParkingChargePercentReduction.TabIndex = 189
        Me.txtWorkplaceParkingChargePercentReduction.Visible = False
        '
        'chkEncourageTelecommutingCheck
        '
        Me.chkEncourageTelecommutingCheck.AutoSize = True
        Me.chkEncourageTelecommutingCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkEncourageTelecommutingCheck.Location = New System.Drawing.Point(505, 39)
        Me.chkEncourageTelecommutingCheck.Margin = New System.Windows.Forms.Padding(4)
        Me.chkEncourageTelecommutingCheck.Name = "chkEncourageTelecommutingCheck"
        Me.chkEncourageTelecommutingCheck.Size = New System.Drawing.Size(443, 21)
        Me.chkEncourageTelecommutingCheck.TabIndex = 160
        Me.chkEncourageTelecommutingCheck.Text = "Encourage Telecommuting and Alternative Work schedules"
        Me.chkEncourageTelecommutingCheck.UseVisualStyleBackColor = True
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label110.Location = New System.Drawing.Point(527, 69)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(171, 17)
        Me.Label110.TabIndex = 162
        Me.Label110.Text = "% employee work 9/80"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label111.Location = New System.Drawing.Point(527, 99)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(171, 17)
        Me.Label111.TabIndex = 164
        Me.Label111.Text = "% employee work 4/40"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label112.Location = New System.Drawing.Point(527, 129)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(255, 17)
        Me.Label112.TabIndex = 166
        Me.Label112.Text = "% employee telecommute 1.5 days"
        '
        'Button160
        '
        Me.Button160.BackColor = System.Drawing.Color.Orange
        Me.Button160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button160.Location = New System.Drawing.Point(1050, 530)
        Me.Button160.Margin = New System.Windows.Forms.Padding(4)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(133, 33)
        Me.Button160.TabIndex = 80
        Me.Button160.Text = "Next >>"
        Me.Button160.UseVisualStyleBackColor = False
        '
        'Button163
        '
        Me.Button163.BackColor = System.Drawing.Color.Orange
        Me.Button163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button163.Location = New System.Drawing.Point(900, 530)
        Me.Button163.Margin = New System.Windows.Forms.Padding(4)
        Me.Button163.Name = "Button163"
        Me.Button163.Size = New System.Drawing.Size(133, 33)
        Me.Button163.TabIndex = 79
        Me.Button163.Text = "<< Previous"
        Me.Button163.UseVisualStyleBackColor = False
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.txtCommuteMitigationRemarks)
        Me.GroupBox38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox38.Location = New System.Drawing.Point(10, 560)
        Me.GroupBox38.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox38.Size = New System.Drawing.Size(1170, 85)
        Me.GroupBox38.TabIndex = 78
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Remarks"
        '
        'txtCommuteMitigationRemarks
        '
        Me.txtCommuteMitigationRemarks.Location = New System.Drawing.Point(15, 15)
        Me.txtCommuteMitigationRemarks.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCommuteMitigationRemarks.Name = "txtCommuteMitigationRemarks"
        Me.txtCommuteMitigationRemarks.Size = New System.Drawing.Size(1135, 60)
        Me.txtCommuteMitigationRemarks.TabIndex = 32
        Me.txtCommuteMitigationRemarks.Text = ""
        '
        'SubModuleAreaMitigation
        '
        Me.SubModuleAreaMitigation.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SubModuleAreaMitigation.Controls.Add(Me.Button80)
        Me.SubModuleAreaMitigation.Controls.Add(Me.Label9)
        Me.SubModuleAreaMitigation.Controls.Add(Me.Label135)
        Me.SubModuleAreaMitigation.Controls.Add(Me.Button164)
        Me.SubModuleAreaMitigation.Controls.Add(Me.Button165)
        Me.SubModuleAreaMitigation.Controls.Add(Me.GroupBox32)
        Me.SubModuleAreaMitigation.Controls.Add(Me.GroupBox42)
        Me.SubModuleAreaMitigation.Controls.Add(Me.GroupBox41)
        Me.SubModuleAreaMitigation.Controls.Add(Me.GroupBox40)
        Me.SubModuleAreaMitigation.Controls.Add(Me.GroupBox33)
        Me.SubModuleAreaMitigation.Location = New System.Drawing.Point(4, 26)
        Me.SubModuleAreaMitigation.Margin = New System.Windows.Forms.Padding(4)
        Me.SubModuleAreaMitigation.Name = "SubModuleAreaMitigation"
        Me.SubModuleAreaMitigation.Padding = New System.Windows.Forms.Padding(4)
        Me.SubModuleAreaMitigation.Size = New System.Drawing.Size(1202, 674)
        Me.SubModuleAreaMitigation.TabIndex = 2
        Me.SubModuleAreaMitigation.Text = "Area"
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button80.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button80.Location = New System.Drawing.Point(683, 45)
        Me.Button80.Margin = New System.Windows.Forms.Padding(4)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(125, 32)
        Me.Button80.TabIndex = 232
        Me.Button80.Text = "Import csv"
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Firebrick
        Me.Label9.Location = New System.Drawing.Point(681, 26)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.MaximumSize = New System.Drawing.Size(520, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(450, 15)
        Me.Label9.TabIndex = 226
        Me.Label9.Text = """Remarks"" box should contain percent reduction justification."
        '
        'Label135
        '
        Me.Label135.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label135.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Firebrick
        Me.Label135.Location = New System.Drawing.Point(675, 10)
        Me.Label135.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label135.MaximumSize = New System.Drawing.Size(520, 35)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(450, 15)
        Me.Label135.TabIndex = 225
        Me.Label135.Text = "*The mitigation should be applicable to land use project evaluated."
        '
        'Button164
        '
        Me.Button164.BackColor = System.Drawing.Color.Orange
        Me.Button164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button164.Location = New System.Drawing.Point(1050, 560)
        Me.Button164.Margin = New System.Windows.Forms.Padding(4)
        Me.Button164.Name = "Button164"
        Me.Button164.Size = New System.Drawing.Size(133, 33)
        Me.Button164.TabIndex = 71
        Me.Button164.Text = "Next >>"
        Me.Button164.UseVisualStyleBackColor = False
        '
        'Button165
        '
        Me.Button165.BackColor = System.Drawing.Color.Orange
        Me.Button165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button165.Location = New System.Drawing.Point(900, 560)
        Me.Button165.Margin = New System.Windows.Forms.Padding(4)
        Me.Button165.Name = "Button165"
        Me.Button165.Size = New System.Drawing.Size(133, 33)
        Me.Button165.TabIndex = 70
        Me.Button165.Text = "<< Previous"
        Me.Button165.UseVisualStyleBackColor = False
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.txtAreaMitigationRemarks)
        Me.GroupBox32.ForeColor = System.Drawing.SystemColors.WindowText
    End Sub

End Class
