Imports CalEEMod.modCalculations
Imports System.Data.SqlServerCe

Partial Public Class clsCalculations

    ''' <summary>
    ''' Returns the INSERT text for one season and one pollutant column; nothing is run here. The
    ''' type argument names the target column in clcEmissionsDetail, so it must be an existing
    ''' column there. Its "_EX" part is removed to build the emission-type keys: "ROG_EX" reads
    ''' "ROG_IDLEX", "ROG_STREX" and "ROG_RUNEX". Season and type go straight into the SQL text.
    ''' </summary>
    Private Shared Function EmfactCalcs(ByVal season As String, ByVal type As String) As String

		' The DayType column gets 'Weekday' only if the weekday total is strictly greater than
		' both weekend totals. Otherwise it gets 'Saturday' if Saturday's total is greater than
		' Sunday's, and 'Sunday' in all other cases, so a tie goes to the later day. A day's total
		' is its summed trips times the fleet-weighted idle-plus-start factors, plus its summed
		' VMT times the fleet-weighted running factors. For example, totals of 900, 1000 and 1000
		' give 'Sunday' and 1000/453.59237 ≈ 2.2046. If a LEFT JOIN finds no factor row, the
		' totals are null, no comparison is true, and the row gets 'Sunday' with a null value.
		EmfactCalcs = String.Format("INSERT INTO clcEmissionsDetail " & _
            "(SubModuleID,LineID,Season,LandUseSubType,DayType,{2}) " & _
            "SELECT " & _
            "a.SubModuleID," & _
            "a.LineID," & _
            "'{0}'," & _
            "a.LandUseSubType, " & _
            "case when (WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)*" & _
            "(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+" & _
            "(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)*" & _
            "((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))>" & _
            "(SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*" & _
            "(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+" & _
            "(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*" & _
            "((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))" & _
            " and (WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)*" & _
            "(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+" & _
            "(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)*" & _
            "((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))>" & _
            "(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip)*" & _
            "(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+" & _
            "(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT)*" & _
            "((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))" & _
            " then 'Weekday' else " & _
            "case when (SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*" & _
            "(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+" & _
            "(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*" & _
            "((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))>" & _
            "(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip)*" & _
            "(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+" & _
            "(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT)*" & _
            "((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))" & _
            " then 'Saturday' else 'Sunday' end end, " & _
            "CAST(1 as float)/453.59237*(case when (WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)*" & _
            "(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+" & _
            "(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)*" & _
            "((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))>" & _
            "(SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*" & _
            "(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+" & _
            "(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*" & _
            "((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))" & _
            " and (WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)*" & _
            "(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+" & _
            "(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)*" & _
            "((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))>" & _
            "(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip)*" & _
            "(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+" & _
            "(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT)*" & _
            "((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))" & _
            " then (WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)*" & _
            "(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+" & _
            "(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)*" & _
            "((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))" & _
            " else case when (SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*" & _
            "(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+" & _
            "(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*" & _
            "((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))>" & _
            "(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip)*" & _
            "(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+" & _
            "(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT)*" & _
            "((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))" & _
            " then (SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)*" & _
            "(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+" & _
            "(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)*" & _
            "((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))" & _
            " else (SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip)*" & _
            "(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))+" & _
            "(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT)*" & _
            "((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS))" & _
            " end end) " & _
            "FROM clcEmissionsScratchTable as a " & _
            "LEFT JOIN tblVehicleEF as b ON b.Season = '{0}' AND b.EmissionType = 'FleetMix' " & _
            "LEFT JOIN tblVehicleEF as c ON c.Season = '{0}' AND c.EmissionType = '{1}_IDLEX' " & _
            "LEFT JOIN tblVehicleEF as d ON d.Season = '{0}' AND d.EmissionType = '{1}_STREX' " & _
            "LEFT JOIN tblVehicleEF as e ON e.Season = '{0}' AND e.EmissionType = '{1}_RUNEX'", season, type.Replace("_EX", ""), type)

    End Function

End Class
