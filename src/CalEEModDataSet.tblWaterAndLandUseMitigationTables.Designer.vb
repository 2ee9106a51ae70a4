Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWaterMitigationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblWaterMitigationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnApplyWaterConservationStrategyCheck = MyBase.Columns("ApplyWaterConservationStrategyCheck")
            Me.columnApplyWaterConservationStrategyPercentReductionIndoor = MyBase.Columns("ApplyWaterConservationStrategyPercentReductionIndoor")
            Me.columnApplyWaterConservationStrategyPercentReductionOutdoor = MyBase.Columns("ApplyWaterConservationStrategyPercentReductionOutdoor")
            Me.columnUseReclaimedWaterCheck = MyBase.Columns("UseReclaimedWaterCheck")
            Me.columnPercentOutdoorReclaimedWaterUse = MyBase.Columns("PercentOutdoorReclaimedWaterUse")
            Me.columnPercentIndoorReclaimedWaterUse = MyBase.Columns("PercentIndoorReclaimedWaterUse")
            Me.columnUseGreyWaterCheck = MyBase.Columns("UseGreyWaterCheck")
            Me.columnPercentOutdoorGreyWaterUse = MyBase.Columns("PercentOutdoorGreyWaterUse")
            Me.columnPercentIndoorGreyWaterUse = MyBase.Columns("PercentIndoorGreyWaterUse")
            Me.columnInstallLowFlowBathroomFaucetCheck = MyBase.Columns("InstallLowFlowBathroomFaucetCheck")
            Me.columnPercentReductionInFlowBathroomFaucet = MyBase.Columns("PercentReductionInFlowBathroomFaucet")
            Me.columnInstallLowFlowKitchenFaucetCheck = MyBase.Columns("InstallLowFlowKitchenFaucetCheck")
            Me.columnPercentReductionInFlowKitchenFaucet = MyBase.Columns("PercentReductionInFlowKitchenFaucet")
            Me.columnInstallLowFlowToiletCheck = MyBase.Columns("InstallLowFlowToiletCheck")
            Me.columnPercentReductionInFlowToilet = MyBase.Columns("PercentReductionInFlowToilet")
            Me.columnInstallLowFlowShowerCheck = MyBase.Columns("InstallLowFlowShowerCheck")
            Me.columnPercentReductionInFlowShower = MyBase.Columns("PercentReductionInFlowShower")
            Me.columnTurfReductionCheck = MyBase.Columns("TurfReductionCheck")
            Me.columnTurfReductionTurfArea = MyBase.Columns("TurfReductionTurfArea")
            Me.columnTurfReductionPercentReduction = MyBase.Columns("TurfReductionPercentReduction")
            Me.columnEvapotranspiration = MyBase.Columns("Evapotranspiration")
            Me.columnUseWaterEfficientIrrigationSystemCheck = MyBase.Columns("UseWaterEfficientIrrigationSystemCheck")
            Me.columnUseWaterEfficientIrrigationSystemPercentReduction = MyBase.Columns("UseWaterEfficientIrrigationSystemPercentReduction")
            Me.columnWaterEfficientLandscapeCheck = MyBase.Columns("WaterEfficientLandscapeCheck")
            Me.columnMAWA = MyBase.Columns("MAWA")
            Me.columnETWU = MyBase.Columns("ETWU")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnApplyWaterConservationStrategyCheck = New Global.System.Data.DataColumn("ApplyWaterConservationStrategyCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplyWaterConservationStrategyCheck)
            Me.columnApplyWaterConservationStrategyPercentReductionIndoor = New Global.System.Data.DataColumn("ApplyWaterConservationStrategyPercentReductionIndoor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplyWaterConservationStrategyPercentReductionIndoor)
            Me.columnApplyWaterConservationStrategyPercentReductionOutdoor = New Global.System.Data.DataColumn("ApplyWaterConservationStrategyPercentReductionOutdoor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplyWaterConservationStrategyPercentReductionOutdoor)
            Me.columnUseReclaimedWaterCheck = New Global.System.Data.DataColumn("UseReclaimedWaterCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseReclaimedWaterCheck)
            Me.columnPercentOutdoorReclaimedWaterUse = New Global.System.Data.DataColumn("PercentOutdoorReclaimedWaterUse", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentOutdoorReclaimedWaterUse)
            Me.columnPercentIndoorReclaimedWaterUse = New Global.System.Data.DataColumn("PercentIndoorReclaimedWaterUse", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentIndoorReclaimedWaterUse)
            Me.columnUseGreyWaterCheck = New Global.System.Data.DataColumn("UseGreyWaterCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseGreyWaterCheck)
            Me.columnPercentOutdoorGreyWaterUse = New Global.System.Data.DataColumn("PercentOutdoorGreyWaterUse", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentOutdoorGreyWaterUse)
            Me.columnPercentIndoorGreyWaterUse = New Global.System.Data.DataColumn("PercentIndoorGreyWaterUse", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentIndoorGreyWaterUse)
            Me.columnInstallLowFlowBathroomFaucetCheck = New Global.System.Data.DataColumn("InstallLowFlowBathroomFaucetCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallLowFlowBathroomFaucetCheck)
            Me.columnPercentReductionInFlowBathroomFaucet = New Global.System.Data.DataColumn("PercentReductionInFlowBathroomFaucet", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentReductionInFlowBathroomFaucet)
            Me.columnInstallLowFlowKitchenFaucetCheck = New Global.System.Data.DataColumn("InstallLowFlowKitchenFaucetCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallLowFlowKitchenFaucetCheck)
            Me.columnPercentReductionInFlowKitchenFaucet = New Global.System.Data.DataColumn("PercentReductionInFlowKitchenFaucet", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentReductionInFlowKitchenFaucet)
            Me.columnInstallLowFlowToiletCheck = New Global.System.Data.DataColumn("InstallLowFlowToiletCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallLowFlowToiletCheck)
            Me.columnPercentReductionInFlowToilet = New Global.System.Data.DataColumn("PercentReductionInFlowToilet", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentReductionInFlowToilet)
            Me.columnInstallLowFlowShowerCheck = New Global.System.Data.DataColumn("InstallLowFlowShowerCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallLowFlowShowerCheck)
            Me.columnPercentReductionInFlowShower = New Global.System.Data.DataColumn("PercentReductionInFlowShower", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentReductionInFlowShower)
            Me.columnTurfReductionCheck = New Global.System.Data.DataColumn("TurfReductionCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurfReductionCheck)
            Me.columnTurfReductionTurfArea = New Global.System.Data.DataColumn("TurfReductionTurfArea", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurfReductionTurfArea)
            Me.columnTurfReductionPercentReduction = New Global.System.Data.DataColumn("TurfReductionPercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurfReductionPercentReduction)
            Me.columnEvapotranspiration = New Global.System.Data.DataColumn("Evapotranspiration", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvapotranspiration)
            Me.columnUseWaterEfficientIrrigationSystemCheck = New Global.System.Data.DataColumn("UseWaterEfficientIrrigationSystemCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseWaterEfficientIrrigationSystemCheck)
            Me.columnUseWaterEfficientIrrigationSystemPercentReduction = New Global.System.Data.DataColumn("UseWaterEfficientIrrigationSystemPercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseWaterEfficientIrrigationSystemPercentReduction)
            Me.columnWaterEfficientLandscapeCheck = New Global.System.Data.DataColumn("WaterEfficientLandscapeCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterEfficientLandscapeCheck)
            Me.columnMAWA = New Global.System.Data.DataColumn("MAWA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAWA)
            Me.columnETWU = New Global.System.Data.DataColumn("ETWU", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETWU)
            Me.columnApplyWaterConservationStrategyCheck.AllowDBNull = false
            Me.columnUseReclaimedWaterCheck.AllowDBNull = false
            Me.columnUseGreyWaterCheck.AllowDBNull = false
            Me.columnInstallLowFlowBathroomFaucetCheck.AllowDBNull = false
            Me.columnInstallLowFlowKitchenFaucetCheck.AllowDBNull = false
            Me.columnInstallLowFlowToiletCheck.AllowDBNull = false
            Me.columnInstallLowFlowShowerCheck.AllowDBNull = false
            Me.columnTurfReductionCheck.AllowDBNull = false
            Me.columnUseWaterEfficientIrrigationSystemCheck.AllowDBNull = false
            Me.columnWaterEfficientLandscapeCheck.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblWaterMitigationRow() As tblWaterMitigationRow
            Return CType(Me.NewRow,tblWaterMitigationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblWaterMitigationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblWaterMitigationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblWaterMitigationRowChanged(Me, New tblWaterMitigationRowChangeEvent(CType(e.Row,tblWaterMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblWaterMitigationRowChanging(Me, New tblWaterMitigationRowChangeEvent(CType(e.Row,tblWaterMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblWaterMitigationRowDeleted(Me, New tblWaterMitigationRowChangeEvent(CType(e.Row,tblWaterMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblWaterMitigationRowDeleting(Me, New tblWaterMitigationRowChangeEvent(CType(e.Row,tblWaterMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblWaterMitigationRow(ByVal row As tblWaterMitigationRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CalEEModDataSet = New CalEEModDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblWaterMitigationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblLandUseMitigationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblLandUseMitigationRow)
        
        Private columnProjectSetting As Global.System.Data.DataColumn
        
        Private columnMode As Global.System.Data.DataColumn
        
        Private columnIncreaseDensityCheck As Global.System.Data.DataColumn
        
        Private columnIncreaseDensityDUPerAcre As Global.System.Data.DataColumn
        
        Private columnIncreaseDensityJobPerAcre As Global.System.Data.DataColumn
        
        Private columnIncreaseDiversityCheck As Global.System.Data.DataColumn
        
        Private columnIncreaseDiversityNumber As Global.System.Data.DataColumn
        
        Private columnImproveWalkabilityDesignCheck As Global.System.Data.DataColumn
        
        Private columnImproveWalkabilityDesignIntersections As Global.System.Data.DataColumn
        
        Private columnImproveDestinationAccessibilityCheck As Global.System.Data.DataColumn
        
        Private columnImproveDestinationAccessibilityDistance As Global.System.Data.DataColumn
        
        Private columnIncreaseTransitAccessibilityCheck As Global.System.Data.DataColumn
        
        Private columnIncreaseTransitAccessibilityDistance As Global.System.Data.DataColumn
        
        Private columnIntegrateBelowMarketRateHousingCheck As Global.System.Data.DataColumn
        
        Private columnIntegrateBelowMarketRateHousingDU As Global.System.Data.DataColumn
        
        Private columnImprovePedestrianNetworkCheck As Global.System.Data.DataColumn
        
        Private columnImprovePedestrianNetworkSelection As Global.System.Data.DataColumn
        
        Private columnPedestrianNetworkPercentReduction As Global.System.Data.DataColumn
        
        Private columnProvideTrafficCalmingMeasuresCheck As Global.System.Data.DataColumn
        
        Private columnProvideTrafficCalmingMeasuresPercentStreet As Global.System.Data.DataColumn
        
        Private columnProvideTrafficCalmingMeasuresPercentIntersection As Global.System.Data.DataColumn
        
        Private columnProvideTrafficCalmingMeasuresPercentReduction As Global.System.Data.DataColumn
        
        Private columnImplementNEVNetworkCheck As Global.System.Data.DataColumn
        
        Private columnImplementNEVNetworkNumber As Global.System.Data.DataColumn
        
        Private columnLimitParkingSupplyCheck As Global.System.Data.DataColumn
        
        Private columnLimitParkingSupplySpacePercentReduction As Global.System.Data.DataColumn
        
        Private columnUnbundleParkingCostCheck As Global.System.Data.DataColumn
        
        Private columnUnbundleParkingCostCost As Global.System.Data.DataColumn
        
        Private columnOnStreetMarketPricingCheck As Global.System.Data.DataColumn
        
        Private columnOnStreetMarketPricingPricePercentIncrease As Global.System.Data.DataColumn
        
        Private columnProvideBRTSystemCheck As Global.System.Data.DataColumn
        
        Private columnProvideBRTSystemPercentBRT As Global.System.Data.DataColumn
        
        Private columnExpandTransitNetworkCheck As Global.System.Data.DataColumn
        
        Private columnExpandTransitNetworkTransitCoveragePercentIncrease As Global.System.Data.DataColumn
        
        Private columnElasticityRespectToServiceCoverage As Global.System.Data.DataColumn
        
        Private columnIncreaseTransitFrequencyCheck As Global.System.Data.DataColumn
        
        Private columnIncreaseTransitFrequencyImplementationLevel As Global.System.Data.DataColumn
        
        Private columnLevelImplementationAdjustment As Global.System.Data.DataColumn
        
        Private columnIncreaseTransitFrequencyHeadwaysPercentReduction As Global.System.Data.DataColumn
        
        Private columnElasticityRespectToIncreasedTrasitFreq As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblLandUseMitigationRowChanging As tblLandUseMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblLandUseMitigationRowChanged As tblLandUseMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblLandUseMitigationRowDeleting As tblLandUseMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblLandUseMitigationRowDeleted As tblLandUseMitigationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblLandUseMitigation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectSettingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectSetting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncreaseDensityCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncreaseDensityCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncreaseDensityDUPerAcreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncreaseDensityDUPerAcre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncreaseDensityJobPerAcreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncreaseDensityJobPerAcre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncreaseDiversityCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncreaseDiversityCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncreaseDiversityNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncreaseDiversityNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImproveWalkabilityDesignCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImproveWalkabilityDesignCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImproveWalkabilityDesignIntersectionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImproveWalkabilityDesignIntersections
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImproveDestinationAccessibilityCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImproveDestinationAccessibilityCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImproveDestinationAccessibilityDistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImproveDestinationAccessibilityDistance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncreaseTransitAccessibilityCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncreaseTransitAccessibilityCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncreaseTransitAccessibilityDistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncreaseTransitAccessibilityDistance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IntegrateBelowMarketRateHousingCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntegrateBelowMarketRateHousingCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IntegrateBelowMarketRateHousingDUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntegrateBelowMarketRateHousingDU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImprovePedestrianNetworkCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImprovePedestrianNetworkCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImprovePedestrianNetworkSelectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImprovePedestrianNetworkSelection
            End Get
        End Property
        
    End Class
    
End Class
