Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblLandUseMitigationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblLandUseMitigationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PedestrianNetworkPercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedestrianNetworkPercentReduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProvideTrafficCalmingMeasuresCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvideTrafficCalmingMeasuresCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProvideTrafficCalmingMeasuresPercentStreetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvideTrafficCalmingMeasuresPercentStreet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProvideTrafficCalmingMeasuresPercentIntersectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvideTrafficCalmingMeasuresPercentIntersection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProvideTrafficCalmingMeasuresPercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvideTrafficCalmingMeasuresPercentReduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementNEVNetworkCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementNEVNetworkCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementNEVNetworkNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementNEVNetworkNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LimitParkingSupplyCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimitParkingSupplyCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LimitParkingSupplySpacePercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimitParkingSupplySpacePercentReduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnbundleParkingCostCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnbundleParkingCostCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnbundleParkingCostCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnbundleParkingCostCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OnStreetMarketPricingCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnStreetMarketPricingCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OnStreetMarketPricingPricePercentIncreaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnStreetMarketPricingPricePercentIncrease
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProvideBRTSystemCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvideBRTSystemCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProvideBRTSystemPercentBRTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvideBRTSystemPercentBRT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpandTransitNetworkCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpandTransitNetworkCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpandTransitNetworkTransitCoveragePercentIncreaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpandTransitNetworkTransitCoveragePercentIncrease
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ElasticityRespectToServiceCoverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElasticityRespectToServiceCoverage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncreaseTransitFrequencyCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncreaseTransitFrequencyCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncreaseTransitFrequencyImplementationLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncreaseTransitFrequencyImplementationLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LevelImplementationAdjustmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLevelImplementationAdjustment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncreaseTransitFrequencyHeadwaysPercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncreaseTransitFrequencyHeadwaysPercentReduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ElasticityRespectToIncreasedTrasitFreqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElasticityRespectToIncreasedTrasitFreq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblLandUseMitigationRow
            Get
                Return CType(Me.Rows(index),tblLandUseMitigationRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblLandUseMitigationRow(ByVal row As tblLandUseMitigationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblLandUseMitigationRow( _
                    ByVal ProjectSetting As String,  _
                    ByVal Mode As Double,  _
                    ByVal IncreaseDensityCheck As Boolean,  _
                    ByVal IncreaseDensityDUPerAcre As Double,  _
                    ByVal IncreaseDensityJobPerAcre As Double,  _
                    ByVal IncreaseDiversityCheck As Boolean,  _
                    ByVal IncreaseDiversityNumber As Double,  _
                    ByVal ImproveWalkabilityDesignCheck As Boolean,  _
                    ByVal ImproveWalkabilityDesignIntersections As Double,  _
                    ByVal ImproveDestinationAccessibilityCheck As Boolean,  _
                    ByVal ImproveDestinationAccessibilityDistance As Double,  _
                    ByVal IncreaseTransitAccessibilityCheck As Boolean,  _
                    ByVal IncreaseTransitAccessibilityDistance As Double,  _
                    ByVal IntegrateBelowMarketRateHousingCheck As Boolean,  _
                    ByVal IntegrateBelowMarketRateHousingDU As Double,  _
                    ByVal ImprovePedestrianNetworkCheck As Boolean,  _
                    ByVal ImprovePedestrianNetworkSelection As String,  _
                    ByVal PedestrianNetworkPercentReduction As Double,  _
                    ByVal ProvideTrafficCalmingMeasuresCheck As Boolean,  _
                    ByVal ProvideTrafficCalmingMeasuresPercentStreet As Double,  _
                    ByVal ProvideTrafficCalmingMeasuresPercentIntersection As Double,  _
                    ByVal ProvideTrafficCalmingMeasuresPercentReduction As Double,  _
                    ByVal ImplementNEVNetworkCheck As Boolean,  _
                    ByVal ImplementNEVNetworkNumber As Double,  _
                    ByVal LimitParkingSupplyCheck As Boolean,  _
                    ByVal LimitParkingSupplySpacePercentReduction As Double,  _
                    ByVal UnbundleParkingCostCheck As Boolean,  _
                    ByVal UnbundleParkingCostCost As Double,  _
                    ByVal OnStreetMarketPricingCheck As Boolean,  _
                    ByVal OnStreetMarketPricingPricePercentIncrease As Double,  _
                    ByVal ProvideBRTSystemCheck As Boolean,  _
                    ByVal ProvideBRTSystemPercentBRT As Double,  _
                    ByVal ExpandTransitNetworkCheck As Boolean,  _
                    ByVal ExpandTransitNetworkTransitCoveragePercentIncrease As Double,  _
                    ByVal ElasticityRespectToServiceCoverage As Double,  _
                    ByVal IncreaseTransitFrequencyCheck As Boolean,  _
                    ByVal IncreaseTransitFrequencyImplementationLevel As String,  _
                    ByVal LevelImplementationAdjustment As Double,  _
                    ByVal IncreaseTransitFrequencyHeadwaysPercentReduction As Double,  _
                    ByVal ElasticityRespectToIncreasedTrasitFreq As Double) As tblLandUseMitigationRow
            Dim rowtblLandUseMitigationRow As tblLandUseMitigationRow = CType(Me.NewRow,tblLandUseMitigationRow)
            Dim columnValuesArray() As Object = New Object() {ProjectSetting, Mode, IncreaseDensityCheck, IncreaseDensityDUPerAcre, IncreaseDensityJobPerAcre, IncreaseDiversityCheck, IncreaseDiversityNumber, ImproveWalkabilityDesignCheck, ImproveWalkabilityDesignIntersections, ImproveDestinationAccessibilityCheck, ImproveDestinationAccessibilityDistance, IncreaseTransitAccessibilityCheck, IncreaseTransitAccessibilityDistance, IntegrateBelowMarketRateHousingCheck, IntegrateBelowMarketRateHousingDU, ImprovePedestrianNetworkCheck, ImprovePedestrianNetworkSelection, PedestrianNetworkPercentReduction, ProvideTrafficCalmingMeasuresCheck, ProvideTrafficCalmingMeasuresPercentStreet, ProvideTrafficCalmingMeasuresPercentIntersection, ProvideTrafficCalmingMeasuresPercentReduction, ImplementNEVNetworkCheck, ImplementNEVNetworkNumber, LimitParkingSupplyCheck, LimitParkingSupplySpacePercentReduction, UnbundleParkingCostCheck, UnbundleParkingCostCost, OnStreetMarketPricingCheck, OnStreetMarketPricingPricePercentIncrease, ProvideBRTSystemCheck, ProvideBRTSystemPercentBRT, ExpandTransitNetworkCheck, ExpandTransitNetworkTransitCoveragePercentIncrease, ElasticityRespectToServiceCoverage, IncreaseTransitFrequencyCheck, IncreaseTransitFrequencyImplementationLevel, LevelImplementationAdjustment, IncreaseTransitFrequencyHeadwaysPercentReduction, ElasticityRespectToIncreasedTrasitFreq}
            rowtblLandUseMitigationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblLandUseMitigationRow)
            Return rowtblLandUseMitigationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblLandUseMitigationDataTable = CType(MyBase.Clone,tblLandUseMitigationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblLandUseMitigationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnProjectSetting = MyBase.Columns("ProjectSetting")
            Me.columnMode = MyBase.Columns("Mode")
            Me.columnIncreaseDensityCheck = MyBase.Columns("IncreaseDensityCheck")
            Me.columnIncreaseDensityDUPerAcre = MyBase.Columns("IncreaseDensityDUPerAcre")
            Me.columnIncreaseDensityJobPerAcre = MyBase.Columns("IncreaseDensityJobPerAcre")
            Me.columnIncreaseDiversityCheck = MyBase.Columns("IncreaseDiversityCheck")
            Me.columnIncreaseDiversityNumber = MyBase.Columns("IncreaseDiversityNumber")
            Me.columnImproveWalkabilityDesignCheck = MyBase.Columns("ImproveWalkabilityDesignCheck")
            Me.columnImproveWalkabilityDesignIntersections = MyBase.Columns("ImproveWalkabilityDesignIntersections")
            Me.columnImproveDestinationAccessibilityCheck = MyBase.Columns("ImproveDestinationAccessibilityCheck")
            Me.columnImproveDestinationAccessibilityDistance = MyBase.Columns("ImproveDestinationAccessibilityDistance")
            Me.columnIncreaseTransitAccessibilityCheck = MyBase.Columns("IncreaseTransitAccessibilityCheck")
            Me.columnIncreaseTransitAccessibilityDistance = MyBase.Columns("IncreaseTransitAccessibilityDistance")
            Me.columnIntegrateBelowMarketRateHousingCheck = MyBase.Columns("IntegrateBelowMarketRateHousingCheck")
            Me.columnIntegrateBelowMarketRateHousingDU = MyBase.Columns("IntegrateBelowMarketRateHousingDU")
            Me.columnImprovePedestrianNetworkCheck = MyBase.Columns("ImprovePedestrianNetworkCheck")
            Me.columnImprovePedestrianNetworkSelection = MyBase.Columns("ImprovePedestrianNetworkSelection")
            Me.columnPedestrianNetworkPercentReduction = MyBase.Columns("PedestrianNetworkPercentReduction")
            Me.columnProvideTrafficCalmingMeasuresCheck = MyBase.Columns("ProvideTrafficCalmingMeasuresCheck")
            Me.columnProvideTrafficCalmingMeasuresPercentStreet = MyBase.Columns("ProvideTrafficCalmingMeasuresPercentStreet")
            Me.columnProvideTrafficCalmingMeasuresPercentIntersection = MyBase.Columns("ProvideTrafficCalmingMeasuresPercentIntersection")
            Me.columnProvideTrafficCalmingMeasuresPercentReduction = MyBase.Columns("ProvideTrafficCalmingMeasuresPercentReduction")
            Me.columnImplementNEVNetworkCheck = MyBase.Columns("ImplementNEVNetworkCheck")
            Me.columnImplementNEVNetworkNumber = MyBase.Columns("ImplementNEVNetworkNumber")
            Me.columnLimitParkingSupplyCheck = MyBase.Columns("LimitParkingSupplyCheck")
            Me.columnLimitParkingSupplySpacePercentReduction = MyBase.Columns("LimitParkingSupplySpacePercentReduction")
            Me.columnUnbundleParkingCostCheck = MyBase.Columns("UnbundleParkingCostCheck")
            Me.columnUnbundleParkingCostCost = MyBase.Columns("UnbundleParkingCostCost")
            Me.columnOnStreetMarketPricingCheck = MyBase.Columns("OnStreetMarketPricingCheck")
            Me.columnOnStreetMarketPricingPricePercentIncrease = MyBase.Columns("OnStreetMarketPricingPricePercentIncrease")
            Me.columnProvideBRTSystemCheck = MyBase.Columns("ProvideBRTSystemCheck")
            Me.columnProvideBRTSystemPercentBRT = MyBase.Columns("ProvideBRTSystemPercentBRT")
            Me.columnExpandTransitNetworkCheck = MyBase.Columns("ExpandTransitNetworkCheck")
            Me.columnExpandTransitNetworkTransitCoveragePercentIncrease = MyBase.Columns("ExpandTransitNetworkTransitCoveragePercentIncrease")
            Me.columnElasticityRespectToServiceCoverage = MyBase.Columns("ElasticityRespectToServiceCoverage")
            Me.columnIncreaseTransitFrequencyCheck = MyBase.Columns("IncreaseTransitFrequencyCheck")
            Me.columnIncreaseTransitFrequencyImplementationLevel = MyBase.Columns("IncreaseTransitFrequencyImplementationLevel")
            Me.columnLevelImplementationAdjustment = MyBase.Columns("LevelImplementationAdjustment")
            Me.columnIncreaseTransitFrequencyHeadwaysPercentReduction = MyBase.Columns("IncreaseTransitFrequencyHeadwaysPercentReduction")
            Me.columnElasticityRespectToIncreasedTrasitFreq = MyBase.Columns("ElasticityRespectToIncreasedTrasitFreq")
        End Sub
        
    End Class
    
End Class
