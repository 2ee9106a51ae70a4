Imports System.Data.SqlServerCe
Imports System.Security
Imports System.Windows.Forms.Application

Partial Public Class clsCalculations

#Region "Emissions Factors Calculations"
   ''' <summary>
   ''' Builds an INSERT ... SELECT that writes one mitigated ('M') row to clcEmissionsDetail for
   ''' each row of clcEmissionsScratchTable. The row holds the emission value for whichever of
   ''' weekday, Saturday or Sunday has the largest total.
   ''' </summary>
   Private Shared Function EmfactCalcsMitigated(ByVal season As String, ByVal type As String) As String
        Dim sql As String

        ' The same three-way choice sets both DayType and the value. Weekday wins only when its
        ' total is strictly above both Saturday and Sunday. Otherwise Saturday wins only when it
        ' is strictly above Sunday, so equal totals fall through to the later day. For example,
        ' totals of 500, 700 and 600 give 'Saturday' and 700/453.59237 ≈ 1.543 in the type column.
        ' A missing factor row leaves every total null, so the row becomes 'Sunday' with a null
        ' value. None of the joins refers to a, so if tblVehicleEF holds two rows for one season
        ' and type, every scratch row is written twice.
        sql = String.Format("INSERT INTO clcEmissionsDetail (SubModuleID,LineID,MitigationFlag,Season,LandUseSubType,DayType,{2}) " & _
            "SELECT a.SubModuleID,a.LineID,'M','{0}',a.LandUseSubType, " & _
             "case when (WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))>(SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) and (WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))>(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) " & _
             "then 'Weekday' else case when (SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))" & _
             ">(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) " & _
             "then 'Saturday' else 'Sunday' end end, " & _
            "CAST(1 as float)/453.59237*(case when (WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))>(SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) and (WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))>(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) " & _
             "then (WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) " & _
             "else case when (SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))" & _
             ">(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) " & _
             "then (SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) " & _
             "else (SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip)*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT)*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) end end) " & _
             "FROM clcEmissionsScratchTable as a " & _
             "LEFT JOIN tblVehicleEF as b " & _
             "ON b.Season = '{0}' " & _
             "AND b.EmissionType = 'FleetMix' " & _
             "LEFT JOIN tblVehicleEF as c " & _
             "ON c.Season = '{0}' " & _
             "AND c.EmissionType = '{1}_IDLEX' " & _
             "LEFT JOIN tblVehicleEF as d " & _
             "ON d.Season = '{0}' " & _
             "AND d.EmissionType = '{1}_STREX' " & _
             "LEFT JOIN tblVehicleEF as e " & _
             "ON e.Season = '{0}' " & _
             "AND e.EmissionType = '{1}_RUNEX'", season, type.Replace("_EX", ""), type)
        ' Nothing runs here. The caller executes the text, and must clear earlier 'M' rows first
        ' if it wants no duplicates.
        Return sql
   End Function
#End Region

    ''' <summary>
    ''' Builds the construction road-dust INSERT. chemliststring must name eight bracketed columns,
    ''' in the same order as the eight factor expressions below. Each "]" becomes "_EF]", so [PM10]
    ''' is written to [PM10_EF].
    ''' </summary>
    Private Shared Function DustRoad_Const(ByVal chemliststring As String, ByVal subModuleid As Integer, ByVal tablename As String) As String
        ' The factor expressions are appended in a fixed order, two paved with precipitation, two
        ' paved without, two unpaved with, two unpaved without. That order must match the eight
        ' bracketed names in chemliststring, because INSERT pairs columns by position. subModuleid
        ' and tablename go straight into the SQL text.
        Dim strsql As String

        ' Days, pave percentages, silt loading and silt content default to 0 when null. Moisture,
        ' vehicle weight, speed and precipitation are passed through as stored.
        strsql = "INSERT INTO clcEmissionsScratchTable " & _
        "(SubModuleID,LineID,PhaseName,EmissionsYear,NumDays,WorkerPercentPave,VendorPercentPave," & _
        "HaulingPercentPave,RoadSiltLoading,MaterialSiltContent,MaterialMoistureContent," & _
        "AverageVehicleWeight,MeanVehicleSpeed,PrecipitationFrequency, " & Replace(chemliststring, "]", "_EF]") & ") " & _
        "SELECT " & subModuleid & ",d.LineID,d.PhaseName,z.EmissionsYear,coalesce(z.NumDays,0),coalesce(d.WorkerPercentPave,0),coalesce(d.VendorPercentPave,0),coalesce(d.HaulingPercentPave,0),coalesce(d.RoadSiltLoading,0),coalesce(d.MaterialSiltContent,0),d.MaterialMoistureContent,d.AverageVehicleWeight,d.MeanVehicleSpeed,c.PrecipitationFrequency"
        ' Paved-road factors scale with silt loading^0.91 and weight^1.02, times 1 - 0.25*P/365;
        ' for example, P = 73 gives 0.95. Each CASE returns 0 for a negative result, and also for
        ' a null one, because null > 0 is not true.
        strsql &= ",CAST(1 as float)" & _
            "*case when (((0.00054*POWER(coalesce(d.RoadSiltLoading,0),0.91)*POWER(d.AverageVehicleWeight,1.02)))*(1 - (0.25*c.PrecipitationFrequency/365)))>0 " & _
            "then ((0.00054*POWER(coalesce(d.RoadSiltLoading,0),0.91)*POWER(d.AverageVehicleWeight,1.02)))*(1 - (0.25*c.PrecipitationFrequency/365)) else 0 end "
        ' The 0.0022 coefficient is about 4.07 times the 0.00054 one, so this column is that
        ' multiple of the first. For example, silt loading 0.1, weight 2.4 and P 73 give 0.0022 ×
        ' 0.1230 × 2.4424 ≈ 0.000661, and times 0.95 this is about 0.000628.
        strsql &= ",CAST(1 as float)" & _
            "*case when (((0.0022*POWER(coalesce(d.RoadSiltLoading,0),0.91)*POWER(d.AverageVehicleWeight,1.02))-0.00047)*(1 - (0.25*c.PrecipitationFrequency/365)))>0 " & _
            "then ((0.0022*POWER(coalesce(d.RoadSiltLoading,0),0.91)*POWER(d.AverageVehicleWeight,1.02)))*(1 - (0.25*c.PrecipitationFrequency/365)) else 0 end"

        ' In this pair the precipitation term is multiplied by 0, so the multiplier is 1 and the
        ' factor is not reduced for wet days.
        strsql &= ",CAST(1 as float)" & _
            "*case when (((0.00054*POWER(d.RoadSiltLoading,0.91)*POWER(d.AverageVehicleWeight,1.02)))*(1 - (1.2*0/91)))>0 " & _
            "then ((0.00054*POWER(d.RoadSiltLoading,0.91)*POWER(d.AverageVehicleWeight,1.02)))*(1 - (0.25*0/365)) else 0 end"
        ' Silt loading is not defaulted in this pair. A null value makes POWER null and the CASE
        ' gives 0, which is the same result a silt of 0 gives, since 0^0.91 is 0. With the figures
        ' above, this column keeps the unreduced 0.000661.
        strsql &= ",CAST(1 as float)" & _
            "*case when (((0.0022*POWER(d.RoadSiltLoading,0.91)*POWER(d.AverageVehicleWeight,1.02)))*(1 - (1.2*0/91)))>0 " & _
            "then ((0.0022*POWER(d.RoadSiltLoading,0.91)*POWER(d.AverageVehicleWeight,1.02)))*(1 - (0.25*0/365)) else 0 end"

        ' The unpaved factor is 0.18 (or 1.8) * 0.08333 * silt * 0.18257 * sqrt(speed) / (1.1487 *
        ' moisture^0.2), minus 0.00036, times 1 - P/365. For example, with silt 8.5, speed 40,
        ' moisture 0.5 and P 73: 0.1472 - 0.00036 = 0.1469, and times 0.8 this gives 0.1175. A
        ' moisture content of 0 or less counts as 1, as in DustRoad_Op; a missing one still gives 0.
        strsql &= ",CAST(1 as float)" & _
            "*case when ((((0.18*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*POWER(d.MeanVehicleSpeed,0.5)/(1.1487*POWER((case when d.MaterialMoistureContent<=0 then 1 else d.MaterialMoistureContent end),0.2)))-0.00036)*(1 - (c.PrecipitationFrequency/365))))>0 " & _
            "then (((0.18*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*POWER(d.MeanVehicleSpeed,0.5)/(1.1487*POWER((case when d.MaterialMoistureContent<=0 then 1 else d.MaterialMoistureContent end),0.2)))-0.00036)*(1 - (c.PrecipitationFrequency/365))) else 0 end"
        ' With the 1.8 coefficient, the term before the 0.00036 subtraction is ten times the 0.18
        ' one. With silt 8.5, speed 40, moisture 0.5 and P 73 it is 1.4722 - 0.00036 = 1.4718, and
        ' times 0.8 this gives about 1.1775. A P of 365 or more makes the multiplier zero or
        ' negative, so the column is 0.
        strsql &= ",CAST(1 as float)" & _
            "*case when ((((1.8*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*POWER(d.MeanVehicleSpeed,0.5)/(1.1487*POWER((case when d.MaterialMoistureContent<=0 then 1 else d.MaterialMoistureContent end),0.2)))-0.00036)*(1 - (c.PrecipitationFrequency/365))))>0 " & _
            "then (((1.8*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*POWER(d.MeanVehicleSpeed,0.5)/(1.1487*POWER((case when d.MaterialMoistureContent<=0 then 1 else d.MaterialMoistureContent end),0.2)))-0.00036)*(1 - (c.PrecipitationFrequency/365))) else 0 end "
        ' In this pair 0/91 is 0, so the unpaved factor is not reduced for precipitation.
        strsql &= ",CAST(1 as float)" & _
            "*case when ((((0.18*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*POWER(d.MeanVehicleSpeed,0.5)/(1.1487*POWER((case when d.MaterialMoistureContent<=0 then 1 else d.MaterialMoistureContent end),0.2)))-0.00036)*(1 - (0/91))))>0 " & _
            "then (((0.18*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*POWER(d.MeanVehicleSpeed,0.5)/(1.1487*POWER((case when d.MaterialMoistureContent<=0 then 1 else d.MaterialMoistureContent end),0.2)))-0.00036)*(1 - (0/91))) else 0 end"
        ' This is the eighth and last factor, so it fills the eighth name in chemliststring. With
        ' the example above it keeps the unreduced 1.4718. A null speed or precipitation makes the
        ' expression null and yields 0.
        strsql &= ",CAST(1 as float)" & _
            "*case when ((((1.8*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*POWER(d.MeanVehicleSpeed,0.5)/(1.1487*POWER((case when d.MaterialMoistureContent<=0 then 1 else d.MaterialMoistureContent end),0.2)))-0.00036)*(1 - (0/91))))>0 " & _
       "then (((1.8*0.08333*POWER(coalesce(d.MaterialSiltContent,0),1)*0.18257*POWER(d.MeanVehicleSpeed,0.5)/(1.1487*POWER((case when d.MaterialMoistureContent<=0 then 1 else d.MaterialMoistureContent end),0.2)))-0.00036)*(1 - (0/91))) else 0 end"


        ' The comma join pairs every row of tblProjectCharacteristics with every row of the phase
        ' table, so each extra characteristics row repeats all output rows. The INNER JOIN drops
        ' phases with no clcPhaseYearBreakdown row, and gives one row per year for a phase that
        ' spans several years.
        strsql &= " FROM tblProjectCharacteristics as c, " & tablename & " as d "
        ' The INNER JOIN binds to d before the comma join with c, so its ON clause can use d's
        ' PhaseName. z supplies EmissionsYear and NumDays, and the phase names must be exactly
        ' equal to match.
        strsql &= "INNER JOIN clcPhaseYearBreakdown as z ON d.PhaseName = z.PhaseName"

        ' The caller runs the returned INSERT, so each call adds rows to clcEmissionsScratchTable
        ' without removing earlier ones.
        Return strsql
    End Function

    ''' <summary>
    ''' Returns only part of a query: eight factor expressions, each starting with a comma, followed
    ''' by a FROM clause. The caller supplies the INSERT, the leading SELECT columns and any WHERE
    ''' clause. precipitationFrequency is written into the text as a number in the invariant culture,
    ''' not read from a column.
    ''' </summary>
    Private Shared Function DustRoad_Op(ByVal tableName As String, ByVal precipitationFrequency As Double) As String
        ' strsql collects the eight factor expressions and strsql2 holds the FROM clause. They are
        ' joined only at the end, so the caller's SELECT list must not already end with a comma.
        Dim strsql As String
        Dim strsql2 As String

        ' Paved factors: silt loading and weight default to 0 when null, so a missing weight gives
        ' 0 rather than null. The first pair applies 1 - 0.25*P/365; for example, P = 36.5 gives
        ' 0.975.
        strsql = ",case when ((0.00054*POWER(coalesce(a.RoadSiltLoading,0),0.91)*POWER(coalesce(a.MobileAverageVehicleWeight,0),1.02)))" & _
            "*(1 - (0.25*" & precipitationFrequency.ToString(System.Globalization.CultureInfo.InvariantCulture) & "/365))>0 " & _
            "then ((0.00054*POWER(coalesce(a.RoadSiltLoading,0),0.91)*POWER(coalesce(a.MobileAverageVehicleWeight,0),1.02)))*(1 - (0.25*" & precipitationFrequency.ToString(System.Globalization.CultureInfo.InvariantCulture) & "/365)) else 0 end"
        ' precipitationFrequency is written in the invariant culture because a culture with a
        ' decimal comma would write 36.5 as "36,5", which SQL would read as two select items. With
        ' silt 0.1, weight 2.4 and P 36.5: 0.0022 × 0.1230 × 2.4424 ≈ 0.000661, and times 0.975
        ' this is about 0.000644.
        strsql &= ",case when ((0.0022*POWER(coalesce(a.RoadSiltLoading,0),0.91)*POWER(coalesce(a.MobileAverageVehicleWeight,0),1.02)))" & _
            "*(1 - (0.25*" & precipitationFrequency.ToString(System.Globalization.CultureInfo.InvariantCulture) & "/365))>0 " & _
            "then ((0.0022*POWER(coalesce(a.RoadSiltLoading,0),0.91)*POWER(coalesce(a.MobileAverageVehicleWeight,0),1.02)))*(1 - (0.25*" & precipitationFrequency.ToString(System.Globalization.CultureInfo.InvariantCulture) & "/365)) else 0 end "

        ' In this pair the precipitation term is multiplied by 0, so the wet-day reduction is 1
        ' (no reduction).
        strsql &= ",case when ((0.00054*POWER(coalesce(a.RoadSiltLoading,0),0.91)*POWER(coalesce(a.MobileAverageVehicleWeight,0),1.02)))" & _
            "*(1 - (.025*0/365))>0 " & _
            "then ((0.00054*POWER(coalesce(a.RoadSiltLoading,0),0.91)*POWER(coalesce(a.MobileAverageVehicleWeight,0),1.02)))*(1 - (0.25*0/365)) else 0 end"
        ' With the same figures this column keeps the unreduced 0.000661, because the 0.25*0/365
        ' term is zero in both the test and the result.
        strsql &= ",case when ((0.0022*POWER(coalesce(a.RoadSiltLoading,0),0.91)*POWER(coalesce(a.MobileAverageVehicleWeight,0),1.02)))" & _
            "*(1 - (0.25*0/365))>0 " & _
            "then ((0.0022*POWER(coalesce(a.RoadSiltLoading,0),0.91)*POWER(coalesce(a.MobileAverageVehicleWeight,0),1.02)))*(1 - (0.25*0/365)) else 0 end"

        ' A missing or non-positive moisture content is treated as 1. The divisor is then 1.1487,
        ' which is never zero. Silt and speed default to 0, which makes the result negative, so it
        ' is clamped to 0.
        strsql &= ",case when (((0.18*0.08333*POWER(coalesce(a.MaterialSiltContent,0),1)*0.18257*POWER(coalesce(a.MeanVehicleSpeed,0),0.5)/" & _
            "(1.1487*POWER((case when a.MaterialMoistureContent>0 then a.MaterialMoistureContent else 1 end),0.2)))-0.00036)" & _
            "*(1 - (" & precipitationFrequency.ToString(System.Globalization.CultureInfo.InvariantCulture) & "/365)))>0 " & _
            "then (((0.18*0.08333*POWER(coalesce(a.MaterialSiltContent,0),1)*0.18257*POWER(coalesce(a.MeanVehicleSpeed,0),0.5)/" & _
            "(1.1487*POWER((case when a.MaterialMoistureContent>0 then a.MaterialMoistureContent else 1 end),0.2)))-0.00036)" & _
            "*(1 - (" & precipitationFrequency.ToString(System.Globalization.CultureInfo.InvariantCulture) & "/365))) else 0 end"
        ' Ten times the 0.18 term before subtracting 0.00036. With silt 8.5, speed 40, moisture
        ' 0.5 and P 36.5 this gives 1.4718 × 0.9 ≈ 1.3246. Any P at or above 365 clamps the column
        ' to 0.
        strsql &= ",case when (((1.8*0.08333*POWER(coalesce(a.MaterialSiltContent,0),1)*0.18257*POWER(coalesce(a.MeanVehicleSpeed,0),0.5)/" & _
            "(1.1487*POWER((case when a.MaterialMoistureContent>0 then a.MaterialMoistureContent else 1 end),0.2)))-0.00036)" & _
            "*(1 - (" & precipitationFrequency.ToString(System.Globalization.CultureInfo.InvariantCulture) & "/365)))>0 " & _
            "then (((1.8*0.08333*POWER(coalesce(a.MaterialSiltContent,0),1)*0.18257*POWER(coalesce(a.MeanVehicleSpeed,0),0.5)/" & _
            "(1.1487*POWER((case when a.MaterialMoistureContent>0 then a.MaterialMoistureContent else 1 end),0.2)))-0.00036)" & _
            "*(1 - (" & precipitationFrequency.ToString(System.Globalization.CultureInfo.InvariantCulture) & "/365))) else 0 end "

        ' In the no-precipitation unpaved pair, 0/91 leaves the multiplier at 1.
        strsql &= ",case when (((0.18*0.08333*POWER(coalesce(a.MaterialSiltContent,0),1)*0.18257*POWER(coalesce(a.MeanVehicleSpeed,0),0.5)/" & _
            "(1.1487*POWER((case when a.MaterialMoistureContent>0 then a.MaterialMoistureContent else 1 end),0.2)))-0.00036)" & _
            "*(1 - (0/91)))>0 " & _
            "then (((0.18*0.08333*POWER(coalesce(a.MaterialSiltContent,0),1)*0.18257*POWER(coalesce(a.MeanVehicleSpeed,0),0.5)/" & _
            "(1.1487*POWER((case when a.MaterialMoistureContent>0 then a.MaterialMoistureContent else 1 end),0.2)))-0.00036)" & _
            "*(1 - (0/91))) else 0 end"
        ' This is the eighth expression. Its trailing space keeps "end" apart from the "FROM" that
        ' strsql2 adds, and without it the query would read "endFROM".
        strsql &= ",case when (((1.8*0.08333*POWER(coalesce(a.MaterialSiltContent,0),1)*0.18257*POWER(coalesce(a.MeanVehicleSpeed,0),0.5)/" & _
            "(1.1487*POWER((case when a.MaterialMoistureContent>0 then a.MaterialMoistureContent else 1 end),0.2)))-0.00036)" & _
            "*(1 - (0/91)))>0 " & _
            "then (((1.8*0.08333*POWER(coalesce(a.MaterialSiltContent,0),1)*0.18257*POWER(coalesce(a.MeanVehicleSpeed,0),0.5)/" & _
            "(1.1487*POWER((case when a.MaterialMoistureContent>0 then a.MaterialMoistureContent else 1 end),0.2)))-0.00036)" & _
            "*(1 - (0/91))) else 0 end "


        ' Every row of tableName is paired with every tblVehicleTrips row. tblLandUse is matched
        ' on land-use subtype, and trip rows with no matching land use keep null y columns.
        strsql2 = "FROM " & tableName & " as a, tblVehicleTrips as d  " & _
            "LEFT JOIN tblLandUse as y ON d.VehicleTripsLandUseSubType = y.LandUseSubType"

        ' The comma join pairs every row of tableName with every tblVehicleTrips row, so the
        ' caller's WHERE clause must narrow it. The factor expressions read only a's columns, and
        ' the caller's own SELECT columns may use d and y.
        Return strsql & strsql2
    End Function
End Class
