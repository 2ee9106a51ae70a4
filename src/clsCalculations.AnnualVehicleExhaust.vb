' Builds SQL INSERT ... SELECT statements that write annual (Season 'A') vehicle exhaust emissions
' into clcEmissionsDetail, one row per row of clcEmissionsScratchTable. Each statement turns
' weekday, Saturday and Sunday trip and VMT totals into a yearly figure. It weights
' per-vehicle-class factors from tblVehicleEF by the 'FleetMix' row and scales the result by a
' fixed constant. Trip-based and VMT-based terms are added into the one column named by the type
' argument. The functions only return text, so a caller must fill the scratch table first and then
' execute the returned command.
Imports System.Data.SqlTypes
Imports System.Data.SqlServerCe
Partial Public Class clsCalculations

#Region "Emfact"

    ''' <summary>
    ''' Builds the unmitigated statement for a pollutant whose factors come in idle, start and
    ''' running sets. The type is used twice: unchanged as the target column, and with every "_EX"
    ''' removed as the EmissionType prefix. For example, a type "NOX_EX" writes column NOX_EX from
    ''' rows NOX_IDLEX, NOX_STREX and NOX_RUNEX.
    ''' </summary>
    Private Shared Function EmfactAnnualCalcs(type As String) As String
        Dim command As String

        ' Yearly activity is (5 × weekday sum + Saturday sum + Sunday sum) × 52. For example,
        ' weekday trips of 100, Saturday 80 and Sunday 60 give (500 + 80 + 60) × 52 = 33,280. For
        ' each vehicle class, trips multiply the fleet-mix share times idle plus start factors,
        ' and VMT multiplies the fleet-mix share times the running factor. Both terms share the
        ' 0.000001101 scale, and the leading CAST keeps the arithmetic in float.
        command = String.Format("INSERT INTO clcEmissionsDetail (SubModuleID,LineID,Season,LandUseSubType,{0}) " & _
                       "SELECT a.SubModuleID,a.LineID,'A',a.LandUseSubType " & _
                       ",CAST(1 as float)*0.000001101*((5*(WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)" & _
                       "+(SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)" & _
                       "+(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip))*52)" & _
                       "*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)" & _
                       "+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)" & _
                       "+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))" & _
                       "+ CAST(1 as float)*0.000001101*((5*(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)" & _
                       "+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)" & _
                       "+(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT))*52)" & _
                       "*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+" & _
                       "(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) " & _
                       "FROM clcEmissionsScratchTable as a " & _
                       "LEFT JOIN tblVehicleEF as b ON b.Season = 'A' AND b.EmissionType = 'FleetMix' " & _
                       "LEFT JOIN tblVehicleEF as c ON c.Season = 'A' AND c.EmissionType = '{1}_IDLEX' " & _
                       "LEFT JOIN tblVehicleEF as d ON d.Season = 'A' AND d.EmissionType = '{1}_STREX' " & _
                       "LEFT JOIN tblVehicleEF as e ON e.Season = 'A' AND e.EmissionType = '{1}_RUNEX'", type, type.Replace("_EX", ""))
        Return command
    End Function

    ''' <summary>
    ''' Same computation as EmfactAnnualCalcs, except each inserted row is tagged with
    ''' MitigationFlag 'M', so mitigated and unmitigated results can coexist in clcEmissionsDetail.
    ''' </summary>
    Private Shared Function EmfactAnnualCalcsMitigated(type As String) As String
        Dim command As String

        ' The LEFT JOINs have no condition on the scratch row, so each matching tblVehicleEF row
        ' pairs with every scratch row. Exactly one row per Season and EmissionType is therefore
        ' expected. Duplicates multiply the inserted rows, and a missing row makes its factors
        ' NULL, which turns the whole inserted value NULL rather than zero.
        command = String.Format("INSERT INTO clcEmissionsDetail (SubModuleID,LineID,MitigationFlag,Season,LandUseSubType,{0}) " & _
                       "SELECT a.SubModuleID,a.LineID,'M','A',a.LandUseSubType " & _
                       ",CAST(1 as float)*0.000001101*((5*(WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)" & _
                       "+(SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)" & _
                       "+(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip))*52)" & _
                       "*(b.LDA*(c.LDA+d.LDA)+b.LDT1*(c.LDT1+d.LDT1)+b.LDT2*(c.LDT2+d.LDT2)+b.LHD1*(c.LHD1+d.LHD1)+b.LHD2*(c.LHD2+d.LHD2)" & _
                       "+b.MCY*(c.MCY+d.MCY)+b.MDV*(c.MDV+d.MDV)+b.MH*(c.MH+d.MH)+b.MHD*(c.MHD+d.MHD)+b.HHD*(c.HHD+d.HHD)" & _
                       "+b.OBUS*(c.OBUS+d.OBUS)+b.SBUS*(c.SBUS+d.SBUS)+b.UBUS*(c.UBUS+d.UBUS))" & _
                       "+ CAST(1 as float)*0.000001101*((5*(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)" & _
                       "+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)" & _
                       "+(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT))*52)" & _
                       "*((b.LDA*e.LDA)+(b.LDT1*e.LDT1)+(b.LDT2*e.LDT2)+(b.LHD1*e.LHD1)+(b.LHD2*e.LHD2)+(b.MCY*e.MCY)+(b.MDV*e.MDV)+" & _
                       "(b.MH*e.MH)+(b.MHD*e.MHD)+(b.HHD*e.HHD)+(b.OBUS*e.OBUS)+(b.SBUS*e.SBUS)+(b.UBUS*e.UBUS)) " & _
                       "FROM clcEmissionsScratchTable as a " & _
                       "LEFT JOIN tblVehicleEF as b ON b.Season = 'A' AND b.EmissionType = 'FleetMix' " & _
                       "LEFT JOIN tblVehicleEF as c ON c.Season = 'A' AND c.EmissionType = '{1}_IDLEX' " & _
                       "LEFT JOIN tblVehicleEF as d ON d.Season = 'A' AND d.EmissionType = '{1}_STREX' " & _
                       "LEFT JOIN tblVehicleEF as e ON e.Season = 'A' AND e.EmissionType = '{1}_RUNEX'", type, type.Replace("_EX", ""))
        Return command
    End Function

    ''' <summary>
    ''' Builds the unmitigated statement for pollutants whose factors include DIURN, HTSK, RESTL and
    ''' RUNLS sets as well as IDLEX, STREX and RUNEX. Here the type is used unchanged both as the
    ''' column name and as the EmissionType prefix. No "_EX" is stripped, so the caller must pass
    ''' the bare prefix that matches both the column and the factor rows.
    ''' </summary>
    Private Shared Function EmfactAnnualCalcsTOGROG(type As String) As String
        Dim command As String

        ' For each class, trips multiply the fleet-mix share b times the sum of six sets: c DIURN,
        ' d HTSK, e IDLEX, f RESTL, g STREX and i RUNLS. VMT multiplies only h RUNEX. The alias
        ' letters do not follow the join order, so check the JOIN list when editing a term. The
        ' result is divided by 907184.74 instead of using the 0.000001101 factor from the other
        ' pair.
        command = String.Format("INSERT INTO clcEmissionsDetail (SubModuleID,LineID,Season,LandUseSubType,{0}) " & _
                       "SELECT a.SubModuleID,a.LineID,'A',a.LandUseSubType " & _
                       ",CAST(1 as float)/907184.74*((5*(WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)" & _
                       "+(SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)" & _
                       "+(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip))*52)" & _
                       "*(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)" & _
                       "+b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)" & _
                       "+b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)" & _
                       "+b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))" & _
                       "+ CAST(1 as float)/907184.74*((5*(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)" & _
                       "+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)" & _
                       "+(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT))*52)" & _
                       "*(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+b.MCY*h.MCY+b.MDV*h.MDV" & _
                       "+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS) " & _
                       "FROM clcEmissionsScratchTable as a " & _
                       "LEFT JOIN tblVehicleEF as b ON b.Season = 'A' AND b.EmissionType = 'FleetMix' " & _
                       "LEFT JOIN tblVehicleEF as e ON e.Season = 'A' AND e.EmissionType = '{0}_IDLEX' " & _
                       "LEFT JOIN tblVehicleEF as g ON g.Season = 'A' AND g.EmissionType = '{0}_STREX' " & _
                       "LEFT JOIN tblVehicleEF as h ON h.Season = 'A' AND h.EmissionType = '{0}_RUNEX' " & _
                       "LEFT JOIN tblVehicleEF as c ON c.Season = 'A' AND c.EmissionType = '{0}_DIURN' " & _
                       "LEFT JOIN tblVehicleEF as d ON d.Season = 'A' AND d.EmissionType = '{0}_HTSK' " & _
                       "LEFT JOIN tblVehicleEF as f ON f.Season = 'A' AND f.EmissionType = '{0}_RESTL' " & _
                       "LEFT JOIN tblVehicleEF as i ON i.Season = 'A' AND i.EmissionType = '{0}_RUNLS'", type)
        Return command
    End Function

    ''' <summary>
    ''' Mitigated twin of EmfactAnnualCalcsTOGROG with the same formula and joins, so any change to
    ''' one should be mirrored in the other to keep the two results comparable.
    ''' </summary>
    Private Shared Function EmfactAnnualCalcsTOGROGMitigated(type As String) As String
        Dim command As String

        ' The column list places MitigationFlag before Season, matching the 'M' literal ahead of
        ' 'A' in the SELECT. The two lists are matched by position, so they must stay aligned.
        command = String.Format("INSERT INTO clcEmissionsDetail (SubModuleID,LineID,MitigationFlag,Season,LandUseSubType,{0}) " & _
                       "SELECT a.SubModuleID,a.LineID,'M','A',a.LandUseSubType " & _
                       ",CAST(1 as float)/907184.74*((5*(WkDy_HW_Trip+WkDy_HS_Trip+WkDy_HO_Trip+WkDy_CC_Trip+WkDy_CW_Trip+WkDy_CNW_Trip)" & _
                       "+(SatDy_HW_Trip+SatDy_HS_Trip+SatDy_HO_Trip+SatDy_CC_Trip+SatDy_CW_Trip+SatDy_CNW_Trip)" & _
                       "+(SunDy_HW_Trip+SunDy_HS_Trip+SunDy_HO_Trip+SunDy_CC_Trip+SunDy_CW_Trip+SunDy_CNW_Trip))*52)" & _
                       "*(b.LDA*(c.LDA+d.LDA+e.LDA+f.LDA+g.LDA+i.LDA)+b.LDT1*(c.LDT1+d.LDT1+e.LDT1+f.LDT1+g.LDT1+i.LDT1)" & _
                       "+b.LDT2*(c.LDT2+d.LDT2+e.LDT2+f.LDT2+g.LDT2+i.LDT2)+b.LHD1*(c.LHD1+d.LHD1+e.LHD1+f.LHD1+g.LHD1+i.LHD1)+b.LHD2*(c.LHD2+d.LHD2+e.LHD2+f.LHD2+g.LHD2+i.LHD2)" & _
                       "+b.MCY*(c.MCY+d.MCY+e.MCY+f.MCY+g.MCY+i.MCY)+b.MDV*(c.MDV+d.MDV+e.MDV+f.MDV+g.MDV+i.MDV)+b.MH*(c.MH+d.MH+e.MH+f.MH+g.MH+i.MH)+b.MHD*(c.MHD+d.MHD+e.MHD+f.MHD+g.MHD+i.MHD)+b.HHD*(c.HHD+d.HHD+e.HHD+f.HHD+g.HHD+i.HHD)" & _
                       "+b.OBUS*(c.OBUS+d.OBUS+e.OBUS+f.OBUS+g.OBUS+i.OBUS)+b.SBUS*(c.SBUS+d.SBUS+e.SBUS+f.SBUS+g.SBUS+i.SBUS)+b.UBUS*(c.UBUS+d.UBUS+e.UBUS+f.UBUS+g.UBUS+i.UBUS))" & _
                       "+ CAST(1 as float)/907184.74*((5*(WkDy_HW_VMT+WkDy_HS_VMT+WkDy_HO_VMT+WkDy_CC_VMT+WkDy_CW_VMT+WkDy_CNW_VMT)" & _
                       "+(SatDy_HW_VMT+SatDy_HS_VMT+SatDy_HO_VMT+SatDy_CC_VMT+SatDy_CW_VMT+SatDy_CNW_VMT)" & _
                       "+(SunDy_HW_VMT+SunDy_HS_VMT+SunDy_HO_VMT+SunDy_CC_VMT+SunDy_CW_VMT+SunDy_CNW_VMT))*52)" & _
                       "*(b.LDA*h.LDA+b.LDT1*h.LDT1+b.LDT2*h.LDT2+b.LHD1*h.LHD1+b.LHD2*h.LHD2+b.MCY*h.MCY+b.MDV*h.MDV" & _
                       "+b.MH*h.MH+b.MHD*h.MHD+b.HHD*h.HHD+b.OBUS*h.OBUS+b.SBUS*h.SBUS+b.UBUS*h.UBUS) " & _
                       "FROM clcEmissionsScratchTable as a " & _
                       "LEFT JOIN tblVehicleEF as b ON b.Season = 'A' AND b.EmissionType = 'FleetMix' " & _
                       "LEFT JOIN tblVehicleEF as e ON e.Season = 'A' AND e.EmissionType = '{0}_IDLEX' " & _
                       "LEFT JOIN tblVehicleEF as g ON g.Season = 'A' AND g.EmissionType = '{0}_STREX' " & _
                       "LEFT JOIN tblVehicleEF as h ON h.Season = 'A' AND h.EmissionType = '{0}_RUNEX' " & _
                       "LEFT JOIN tblVehicleEF as c ON c.Season = 'A' AND c.EmissionType = '{0}_DIURN' " & _
                       "LEFT JOIN tblVehicleEF as d ON d.Season = 'A' AND d.EmissionType = '{0}_HTSK' " & _
                       "LEFT JOIN tblVehicleEF as f ON f.Season = 'A' AND f.EmissionType = '{0}_RESTL' " & _
                       "LEFT JOIN tblVehicleEF as i ON i.Season = 'A' AND i.EmissionType = '{0}_RUNLS'", type)
        Return command
    End Function

#End Region
End Class
