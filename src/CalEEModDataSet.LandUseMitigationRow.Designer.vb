Option Strict Off
Option Explicit On

Imports System

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblLandUseMitigationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLandUseMitigation As tblLandUseMitigationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLandUseMitigation = CType(Me.Table,tblLandUseMitigationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImproveDestinationAccessibilityCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.ImproveDestinationAccessibilityCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ImproveDestinationAccessibilityCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImproveDestinationAccessibilityDistance() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ImproveDestinationAccessibilityDistanceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImproveDestinationAccessibilityDistance' in table 'tblLandUseMi"& _ 
                            "tigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ImproveDestinationAccessibilityDistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncreaseTransitAccessibilityCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.IncreaseTransitAccessibilityCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.IncreaseTransitAccessibilityCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncreaseTransitAccessibilityDistance() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.IncreaseTransitAccessibilityDistanceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncreaseTransitAccessibilityDistance' in table 'tblLandUseMitig"& _ 
                            "ation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.IncreaseTransitAccessibilityDistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IntegrateBelowMarketRateHousingCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.IntegrateBelowMarketRateHousingCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.IntegrateBelowMarketRateHousingCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IntegrateBelowMarketRateHousingDU() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.IntegrateBelowMarketRateHousingDUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntegrateBelowMarketRateHousingDU' in table 'tblLandUseMitigat"& _ 
                            "ion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.IntegrateBelowMarketRateHousingDUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImprovePedestrianNetworkCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.ImprovePedestrianNetworkCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ImprovePedestrianNetworkCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImprovePedestrianNetworkSelection() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ImprovePedestrianNetworkSelectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImprovePedestrianNetworkSelection' in table 'tblLandUseMitigati"& _ 
                            "on' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ImprovePedestrianNetworkSelectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PedestrianNetworkPercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.PedestrianNetworkPercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedestrianNetworkPercentReduction' in table 'tblLandUseMitigat"& _ 
                            "ion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.PedestrianNetworkPercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvideTrafficCalmingMeasuresCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.ProvideTrafficCalmingMeasuresCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ProvideTrafficCalmingMeasuresCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvideTrafficCalmingMeasuresPercentStreet() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ProvideTrafficCalmingMeasuresPercentStreetColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvideTrafficCalmingMeasuresPercentStreet' in table 'tblLandUse"& _ 
                            "Mitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ProvideTrafficCalmingMeasuresPercentStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvideTrafficCalmingMeasuresPercentIntersection() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ProvideTrafficCalmingMeasuresPercentIntersectionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvideTrafficCalmingMeasuresPercentIntersection' in table 'tblL"& _ 
                            "andUseMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ProvideTrafficCalmingMeasuresPercentIntersectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvideTrafficCalmingMeasuresPercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ProvideTrafficCalmingMeasuresPercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvideTrafficCalmingMeasuresPercentReduction' in table 'tblLand"& _ 
                            "UseMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ProvideTrafficCalmingMeasuresPercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImplementNEVNetworkCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.ImplementNEVNetworkCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ImplementNEVNetworkCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImplementNEVNetworkNumber() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ImplementNEVNetworkNumberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImplementNEVNetworkNumber' in table 'tblLandUseMitigation' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ImplementNEVNetworkNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LimitParkingSupplyCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.LimitParkingSupplyCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.LimitParkingSupplyCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LimitParkingSupplySpacePercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.LimitParkingSupplySpacePercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitParkingSupplySpacePercentReduction' in table 'tblLandUseMi"& _ 
                            "tigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.LimitParkingSupplySpacePercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnbundleParkingCostCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.UnbundleParkingCostCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.UnbundleParkingCostCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnbundleParkingCostCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.UnbundleParkingCostCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnbundleParkingCostCost' in table 'tblLandUseMitigation' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.UnbundleParkingCostCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OnStreetMarketPricingCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.OnStreetMarketPricingCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.OnStreetMarketPricingCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OnStreetMarketPricingPricePercentIncrease() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.OnStreetMarketPricingPricePercentIncreaseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnStreetMarketPricingPricePercentIncrease' in table 'tblLandUseM"& _ 
                            "itigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.OnStreetMarketPricingPricePercentIncreaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvideBRTSystemCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.ProvideBRTSystemCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ProvideBRTSystemCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvideBRTSystemPercentBRT() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ProvideBRTSystemPercentBRTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvideBRTSystemPercentBRT' in table 'tblLandUseMitigation' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ProvideBRTSystemPercentBRTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpandTransitNetworkCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.ExpandTransitNetworkCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ExpandTransitNetworkCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpandTransitNetworkTransitCoveragePercentIncrease() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ExpandTransitNetworkTransitCoveragePercentIncreaseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpandTransitNetworkTransitCoveragePercentIncrease' in table 'tblL"& _ 
                            "andUseMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ExpandTransitNetworkTransitCoveragePercentIncreaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElasticityRespectToServiceCoverage() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ElasticityRespectToServiceCoverageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElasticityRespectToServiceCoverage' in table 'tblLandUseMitigati"& _ 
                            "on' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ElasticityRespectToServiceCoverageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncreaseTransitFrequencyCheck() As Boolean
            Get
                Return CType(Me(Me.tabletblLandUseMitigation.IncreaseTransitFrequencyCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.IncreaseTransitFrequencyCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncreaseTransitFrequencyImplementationLevel() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.IncreaseTransitFrequencyImplementationLevelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncreaseTransitFrequencyImplementationLevel' in table 'tblLandUse"& _ 
                            "Mitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.IncreaseTransitFrequencyImplementationLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LevelImplementationAdjustment() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.LevelImplementationAdjustmentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LevelImplementationAdjustment' in table 'tblLandUseMitigation' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.LevelImplementationAdjustmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncreaseTransitFrequencyHeadwaysPercentReduction() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.IncreaseTransitFrequencyHeadwaysPercentReductionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncreaseTransitFrequencyHeadwaysPercentReduction' in table 'tblLa"& _ 
                            "ndUseMitigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.IncreaseTransitFrequencyHeadwaysPercentReductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElasticityRespectToIncreasedTrasitFreq() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblLandUseMitigation.ElasticityRespectToIncreasedTrasitFreqColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElasticityRespectToIncreasedTrasitFreq' in table 'tblLandUseMitig"& _ 
                            "ation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLandUseMitigation.ElasticityRespectToIncreasedTrasitFreqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjectSettingNull() As Boolean
            Return Me.IsNull(Me.tabletblLandUseMitigation.ProjectSettingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjectSettingNull()
            Me(Me.tabletblLandUseMitigation.ProjectSettingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModeNull() As Boolean
            Return Me.IsNull(Me.tabletblLandUseMitigation.ModeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModeNull()
            Me(Me.tabletblLandUseMitigation.ModeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncreaseDensityDUPerAcreNull() As Boolean
            Return Me.IsNull(Me.tabletblLandUseMitigation.IncreaseDensityDUPerAcreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncreaseDensityDUPerAcreNull()
            Me(Me.tabletblLandUseMitigation.IncreaseDensityDUPerAcreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncreaseDensityJobPerAcreNull() As Boolean
            Return Me.IsNull(Me.tabletblLandUseMitigation.IncreaseDensityJobPerAcreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncreaseDensityJobPerAcreNull()
            Me(Me.tabletblLandUseMitigation.IncreaseDensityJobPerAcreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncreaseDiversityNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblLandUseMitigation.IncreaseDiversityNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncreaseDiversityNumberNull()
            Me(Me.tabletblLandUseMitigation.IncreaseDiversityNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImproveWalkabilityDesignIntersectionsNull() As Boolean
            Return Me.IsNull(Me.tabletblLandUseMitigation.ImproveWalkabilityDesignIntersectionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImproveWalkabilityDesignIntersectionsNull()
            Me(Me.tabletblLandUseMitigation.ImproveWalkabilityDesignIntersectionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImproveDestinationAccessibilityDistanceNull() As Boolean
            Return Me.IsNull(Me.tabletblLandUseMitigation.ImproveDestinationAccessibilityDistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImproveDestinationAccessibilityDistanceNull()
            Me(Me.tabletblLandUseMitigation.ImproveDestinationAccessibilityDistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncreaseTransitAccessibilityDistanceNull() As Boolean
            Return Me.IsNull(Me.tabletblLandUseMitigation.IncreaseTransitAccessibilityDistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncreaseTransitAccessibilityDistanceNull()
            Me(Me.tabletblLandUseMitigation.IncreaseTransitAccessibilityDistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
