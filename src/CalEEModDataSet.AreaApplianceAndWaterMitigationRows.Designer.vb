Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblAreaMitigationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblAreaMitigation As tblAreaMitigationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblAreaMitigation = CType(Me.Table,tblAreaMitigationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LandscapeChainsawPercentElectric() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblAreaMitigation.LandscapeChainsawPercentElectricColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LandscapeChainsawPercentElectric' in table 'tblAreaMitigation'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAreaMitigation.LandscapeChainsawPercentElectricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseLowVOCPaintResidentialInteriorCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblAreaMitigation.UseLowVOCPaintResidentialInteriorCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblAreaMitigation.UseLowVOCPaintResidentialInteriorCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseLowVOCPaintResidentialInteriorValue() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblAreaMitigation.UseLowVOCPaintResidentialInteriorValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseLowVOCPaintResidentialInteriorValue' in table 'tblAreaMitig"& _ 
                            "ation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAreaMitigation.UseLowVOCPaintResidentialInteriorValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseLowVOCPaintResidentialExteriorCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblAreaMitigation.UseLowVOCPaintResidentialExteriorCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblAreaMitigation.UseLowVOCPaintResidentialExteriorCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseLowVOCPaintResidentialExteriorValue() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblAreaMitigation.UseLowVOCPaintResidentialExteriorValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseLowVOCPaintResidentialExteriorValue' in table 'tblAreaMitig"& _ 
                            "ation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAreaMitigation.UseLowVOCPaintResidentialExteriorValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseLowVOCPaintNonresidentialInteriorCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblAreaMitigation.UseLowVOCPaintNonresidentialInteriorCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblAreaMitigation.UseLowVOCPaintNonresidentialInteriorCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseLowVOCPaintNonresidentialInteriorValue() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblAreaMitigation.UseLowVOCPaintNonresidentialInteriorValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseLowVOCPaintNonresidentialInteriorValue' in table 'tblArea"& _ 
                            "Mitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAreaMitigation.UseLowVOCPaintNonresidentialInteriorValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseLowVOCPaintNonresidentialExteriorCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblAreaMitigation.UseLowVOCPaintNonresidentialExteriorCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblAreaMitigation.UseLowVOCPaintNonresidentialExteriorCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseLowVOCPaintNonresidentialExteriorValue() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblAreaMitigation.UseLowVOCPaintNonresidentialExteriorValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseLowVOCPaintNonresidentialExteriorValue' in table 'tblArea"& _ 
                            "Mitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAreaMitigation.UseLowVOCPaintNonresidentialExteriorValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HearthOnlyNaturalGasHearthCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblAreaMitigation.HearthOnlyNaturalGasHearthCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblAreaMitigation.HearthOnlyNaturalGasHearthCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoHearthCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblAreaMitigation.NoHearthCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblAreaMitigation.NoHearthCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseLowVOCCleaningSuppliesCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblAreaMitigation.UseLowVOCCleaningSuppliesCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblAreaMitigation.UseLowVOCCleaningSuppliesCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLandscapeLawnmowerPercentElectricNull() As Boolean
            Return Me.IsNull(Me.tabletblAreaMitigation.LandscapeLawnmowerPercentElectricColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLandscapeLawnmowerPercentElectricNull()
            Me(Me.tabletblAreaMitigation.LandscapeLawnmowerPercentElectricColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLandscapeLeafblowerPercentElectricNull() As Boolean
            Return Me.IsNull(Me.tabletblAreaMitigation.LandscapeLeafblowerPercentElectricColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLandscapeLeafblowerPercentElectricNull()
            Me(Me.tabletblAreaMitigation.LandscapeLeafblowerPercentElectricColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLandscapeChainsawPercentElectricNull() As Boolean
            Return Me.IsNull(Me.tabletblAreaMitigation.LandscapeChainsawPercentElectricColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLandscapeChainsawPercentElectricNull()
            Me(Me.tabletblAreaMitigation.LandscapeChainsawPercentElectricColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUseLowVOCPaintResidentialInteriorValueNull() As Boolean
            Return Me.IsNull(Me.tabletblAreaMitigation.UseLowVOCPaintResidentialInteriorValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUseLowVOCPaintResidentialInteriorValueNull()
            Me(Me.tabletblAreaMitigation.UseLowVOCPaintResidentialInteriorValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUseLowVOCPaintResidentialExteriorValueNull() As Boolean
            Return Me.IsNull(Me.tabletblAreaMitigation.UseLowVOCPaintResidentialExteriorValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUseLowVOCPaintResidentialExteriorValueNull()
            Me(Me.tabletblAreaMitigation.UseLowVOCPaintResidentialExteriorValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUseLowVOCPaintNonresidentialInteriorValueNull() As Boolean
            Return Me.IsNull(Me.tabletblAreaMitigation.UseLowVOCPaintNonresidentialInteriorValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUseLowVOCPaintNonresidentialInteriorValueNull()
            Me(Me.tabletblAreaMitigation.UseLowVOCPaintNonresidentialInteriorValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUseLowVOCPaintNonresidentialExteriorValueNull() As Boolean
            Return Me.IsNull(Me.tabletblAreaMitigation.UseLowVOCPaintNonresidentialExteriorValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUseLowVOCPaintNonresidentialExteriorValueNull()
            Me(Me.tabletblAreaMitigation.UseLowVOCPaintNonresidentialExteriorValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblApplianceMitigationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblApplianceMitigation As tblApplianceMitigationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblApplianceMitigation = CType(Me.Table,tblApplianceMitigationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LineID() As Integer
            Get
                Return CType(Me(Me.tabletblApplianceMitigation.LineIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblApplianceMitigation.LineIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApplianceType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplianceMitigation.ApplianceTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplianceType' in table 'tblApplianceMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplianceMitigation.ApplianceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApplianceLandUseSubType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplianceMitigation.ApplianceLandUseSubTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplianceLandUseSubType' in table 'tblApplianceMitigation' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplianceMitigation.ApplianceLandUseSubTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentImprovement() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplianceMitigation.PercentImprovementColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentImprovement' in table 'tblApplianceMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplianceMitigation.PercentImprovementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApplianceTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblApplianceMitigation.ApplianceTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApplianceTypeNull()
            Me(Me.tabletblApplianceMitigation.ApplianceTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsApplianceLandUseSubTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblApplianceMitigation.ApplianceLandUseSubTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetApplianceLandUseSubTypeNull()
            Me(Me.tabletblApplianceMitigation.ApplianceLandUseSubTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPercentImprovementNull() As Boolean
            Return Me.IsNull(Me.tabletblApplianceMitigation.PercentImprovementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPercentImprovementNull()
            Me(Me.tabletblApplianceMitigation.PercentImprovementColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblWaterMitigationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblWaterMitigation As tblWaterMitigationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblWaterMitigation = CType(Me.Table,tblWaterMitigationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApplyWaterConservationStrategyCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblWaterMitigation.ApplyWaterConservationStrategyCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWaterMitigation.ApplyWaterConservationStrategyCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApplyWaterConservationStrategyPercentReductionIndoor() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.ApplyWaterConservationStrategyPercentReductionIndoorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplyWaterConservationStrategyPercentReductionIndoor' in table '"& _ 
                            "tblWaterMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.ApplyWaterConservationStrategyPercentReductionIndoorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApplyWaterConservationStrategyPercentReductionOutdoor() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.ApplyWaterConservationStrategyPercentReductionOutdoorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplyWaterConservationStrategyPercentReductionOutdoor' in table '"& _ 
                            "tblWaterMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.ApplyWaterConservationStrategyPercentReductionOutdoorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseReclaimedWaterCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblWaterMitigation.UseReclaimedWaterCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWaterMitigation.UseReclaimedWaterCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentOutdoorReclaimedWaterUse() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.PercentOutdoorReclaimedWaterUseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentOutdoorReclaimedWaterUse' in table 'tblWaterMitigation' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.PercentOutdoorReclaimedWaterUseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentIndoorReclaimedWaterUse() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.PercentIndoorReclaimedWaterUseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentIndoorReclaimedWaterUse' in table 'tblWaterMitigation' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.PercentIndoorReclaimedWaterUseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseGreyWaterCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblWaterMitigation.UseGreyWaterCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWaterMitigation.UseGreyWaterCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentOutdoorGreyWaterUse() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.PercentOutdoorGreyWaterUseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentOutdoorGreyWaterUse' in table 'tblWaterMitigation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.PercentOutdoorGreyWaterUseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentIndoorGreyWaterUse() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.PercentIndoorGreyWaterUseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentIndoorGreyWaterUse' in table 'tblWaterMitigation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.PercentIndoorGreyWaterUseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InstallLowFlowBathroomFaucetCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblWaterMitigation.InstallLowFlowBathroomFaucetCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWaterMitigation.InstallLowFlowBathroomFaucetCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentReductionInFlowBathroomFaucet() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblWaterMitigation.PercentReductionInFlowBathroomFaucetColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentReductionInFlowBathroomFaucet' in table 'tblWaterMitigati"& _ 
                            "on' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWaterMitigation.PercentReductionInFlowBathroomFaucetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InstallLowFlowKitchenFaucetCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblWaterMitigation.InstallLowFlowKitchenFaucetCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWaterMitigation.InstallLowFlowKitchenFaucetCheckColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
