Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblLandUseMitigationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblLandUseMitigationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnProjectSetting = New Global.System.Data.DataColumn("ProjectSetting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectSetting)
            Me.columnMode = New Global.System.Data.DataColumn("Mode", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMode)
            Me.columnIncreaseDensityCheck = New Global.System.Data.DataColumn("IncreaseDensityCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseDensityCheck)
            Me.columnIncreaseDensityDUPerAcre = New Global.System.Data.DataColumn("IncreaseDensityDUPerAcre", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseDensityDUPerAcre)
            Me.columnIncreaseDensityJobPerAcre = New Global.System.Data.DataColumn("IncreaseDensityJobPerAcre", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseDensityJobPerAcre)
            Me.columnIncreaseDiversityCheck = New Global.System.Data.DataColumn("IncreaseDiversityCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseDiversityCheck)
            Me.columnIncreaseDiversityNumber = New Global.System.Data.DataColumn("IncreaseDiversityNumber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseDiversityNumber)
            Me.columnImproveWalkabilityDesignCheck = New Global.System.Data.DataColumn("ImproveWalkabilityDesignCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImproveWalkabilityDesignCheck)
            Me.columnImproveWalkabilityDesignIntersections = New Global.System.Data.DataColumn("ImproveWalkabilityDesignIntersections", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImproveWalkabilityDesignIntersections)
            Me.columnImproveDestinationAccessibilityCheck = New Global.System.Data.DataColumn("ImproveDestinationAccessibilityCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImproveDestinationAccessibilityCheck)
            Me.columnImproveDestinationAccessibilityDistance = New Global.System.Data.DataColumn("ImproveDestinationAccessibilityDistance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImproveDestinationAccessibilityDistance)
            Me.columnIncreaseTransitAccessibilityCheck = New Global.System.Data.DataColumn("IncreaseTransitAccessibilityCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseTransitAccessibilityCheck)
            Me.columnIncreaseTransitAccessibilityDistance = New Global.System.Data.DataColumn("IncreaseTransitAccessibilityDistance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseTransitAccessibilityDistance)
            Me.columnIntegrateBelowMarketRateHousingCheck = New Global.System.Data.DataColumn("IntegrateBelowMarketRateHousingCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntegrateBelowMarketRateHousingCheck)
            Me.columnIntegrateBelowMarketRateHousingDU = New Global.System.Data.DataColumn("IntegrateBelowMarketRateHousingDU", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntegrateBelowMarketRateHousingDU)
            Me.columnImprovePedestrianNetworkCheck = New Global.System.Data.DataColumn("ImprovePedestrianNetworkCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImprovePedestrianNetworkCheck)
            Me.columnImprovePedestrianNetworkSelection = New Global.System.Data.DataColumn("ImprovePedestrianNetworkSelection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImprovePedestrianNetworkSelection)
            Me.columnPedestrianNetworkPercentReduction = New Global.System.Data.DataColumn("PedestrianNetworkPercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedestrianNetworkPercentReduction)
            Me.columnProvideTrafficCalmingMeasuresCheck = New Global.System.Data.DataColumn("ProvideTrafficCalmingMeasuresCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvideTrafficCalmingMeasuresCheck)
            Me.columnProvideTrafficCalmingMeasuresPercentStreet = New Global.System.Data.DataColumn("ProvideTrafficCalmingMeasuresPercentStreet", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvideTrafficCalmingMeasuresPercentStreet)
            Me.columnProvideTrafficCalmingMeasuresPercentIntersection = New Global.System.Data.DataColumn("ProvideTrafficCalmingMeasuresPercentIntersection", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvideTrafficCalmingMeasuresPercentIntersection)
            Me.columnProvideTrafficCalmingMeasuresPercentReduction = New Global.System.Data.DataColumn("ProvideTrafficCalmingMeasuresPercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvideTrafficCalmingMeasuresPercentReduction)
            Me.columnImplementNEVNetworkCheck = New Global.System.Data.DataColumn("ImplementNEVNetworkCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementNEVNetworkCheck)
            Me.columnImplementNEVNetworkNumber = New Global.System.Data.DataColumn("ImplementNEVNetworkNumber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementNEVNetworkNumber)
            Me.columnLimitParkingSupplyCheck = New Global.System.Data.DataColumn("LimitParkingSupplyCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitParkingSupplyCheck)
            Me.columnLimitParkingSupplySpacePercentReduction = New Global.System.Data.DataColumn("LimitParkingSupplySpacePercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitParkingSupplySpacePercentReduction)
            Me.columnUnbundleParkingCostCheck = New Global.System.Data.DataColumn("UnbundleParkingCostCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnbundleParkingCostCheck)
            Me.columnUnbundleParkingCostCost = New Global.System.Data.DataColumn("UnbundleParkingCostCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnbundleParkingCostCost)
            Me.columnOnStreetMarketPricingCheck = New Global.System.Data.DataColumn("OnStreetMarketPricingCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnStreetMarketPricingCheck)
            Me.columnOnStreetMarketPricingPricePercentIncrease = New Global.System.Data.DataColumn("OnStreetMarketPricingPricePercentIncrease", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnStreetMarketPricingPricePercentIncrease)
            Me.columnProvideBRTSystemCheck = New Global.System.Data.DataColumn("ProvideBRTSystemCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvideBRTSystemCheck)
            Me.columnProvideBRTSystemPercentBRT = New Global.System.Data.DataColumn("ProvideBRTSystemPercentBRT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvideBRTSystemPercentBRT)
            Me.columnExpandTransitNetworkCheck = New Global.System.Data.DataColumn("ExpandTransitNetworkCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpandTransitNetworkCheck)
            Me.columnExpandTransitNetworkTransitCoveragePercentIncrease = New Global.System.Data.DataColumn("ExpandTransitNetworkTransitCoveragePercentIncrease", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpandTransitNetworkTransitCoveragePercentIncrease)
            Me.columnElasticityRespectToServiceCoverage = New Global.System.Data.DataColumn("ElasticityRespectToServiceCoverage", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElasticityRespectToServiceCoverage)
            Me.columnIncreaseTransitFrequencyCheck = New Global.System.Data.DataColumn("IncreaseTransitFrequencyCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseTransitFrequencyCheck)
            Me.columnIncreaseTransitFrequencyImplementationLevel = New Global.System.Data.DataColumn("IncreaseTransitFrequencyImplementationLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseTransitFrequencyImplementationLevel)
            Me.columnLevelImplementationAdjustment = New Global.System.Data.DataColumn("LevelImplementationAdjustment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLevelImplementationAdjustment)
            Me.columnIncreaseTransitFrequencyHeadwaysPercentReduction = New Global.System.Data.DataColumn("IncreaseTransitFrequencyHeadwaysPercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncreaseTransitFrequencyHeadwaysPercentReduction)
            Me.columnElasticityRespectToIncreasedTrasitFreq = New Global.System.Data.DataColumn("ElasticityRespectToIncreasedTrasitFreq", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElasticityRespectToIncreasedTrasitFreq)
            Me.columnProjectSetting.MaxLength = 30
            Me.columnIncreaseDensityCheck.AllowDBNull = false
            Me.columnIncreaseDiversityCheck.AllowDBNull = false
            Me.columnImproveWalkabilityDesignCheck.AllowDBNull = false
            Me.columnImproveDestinationAccessibilityCheck.AllowDBNull = false
            Me.columnIncreaseTransitAccessibilityCheck.AllowDBNull = false
            Me.columnIntegrateBelowMarketRateHousingCheck.AllowDBNull = false
            Me.columnImprovePedestrianNetworkCheck.AllowDBNull = false
            Me.columnImprovePedestrianNetworkSelection.MaxLength = 50
            Me.columnProvideTrafficCalmingMeasuresCheck.AllowDBNull = false
            Me.columnImplementNEVNetworkCheck.AllowDBNull = false
            Me.columnLimitParkingSupplyCheck.AllowDBNull = false
            Me.columnUnbundleParkingCostCheck.AllowDBNull = false
            Me.columnOnStreetMarketPricingCheck.AllowDBNull = false
            Me.columnProvideBRTSystemCheck.AllowDBNull = false
            Me.columnExpandTransitNetworkCheck.AllowDBNull = false
            Me.columnIncreaseTransitFrequencyCheck.AllowDBNull = false
            Me.columnIncreaseTransitFrequencyImplementationLevel.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblLandUseMitigationRow() As tblLandUseMitigationRow
            Return CType(Me.NewRow,tblLandUseMitigationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblLandUseMitigationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblLandUseMitigationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblLandUseMitigationRowChangedEvent) Is Nothing) Then
                RaiseEvent tblLandUseMitigationRowChanged(Me, New tblLandUseMitigationRowChangeEvent(CType(e.Row,tblLandUseMitigationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblLandUseMitigationRowChangingEvent) Is Nothing) Then
                RaiseEvent tblLandUseMitigationRowChanging(Me, New tblLandUseMitigationRowChangeEvent(CType(e.Row,tblLandUseMitigationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblLandUseMitigationRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblLandUseMitigationRowDeleted(Me, New tblLandUseMitigationRowChangeEvent(CType(e.Row,tblLandUseMitigationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblLandUseMitigationRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblLandUseMitigationRowDeleting(Me, New tblLandUseMitigationRowChangeEvent(CType(e.Row,tblLandUseMitigationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblLandUseMitigationRow(ByVal row As tblLandUseMitigationRow)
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
            attribute2.FixedValue = "tblLandUseMitigationDataTable"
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
    Partial Public Class tblCommuteMitigationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCommuteMitigationRow)
        
        Private columnCommuteProjectSetting As Global.System.Data.DataColumn
        
        Private columnImplementTripReductionProgramCheck As Global.System.Data.DataColumn
        
        Private columnImplementTripReductionProgramPercentEmployee As Global.System.Data.DataColumn
        
        Private columnImplementTripReductionProgramType As Global.System.Data.DataColumn
        
        Private columnImplementTripReductionProgramPercentReduction As Global.System.Data.DataColumn
        
        Private columnTransitSubsidyCheck As Global.System.Data.DataColumn
        
        Private columnTransitSubsidyPercentEmployee As Global.System.Data.DataColumn
        
        Private columnTransitSubsidyDailySubsidyAmount As Global.System.Data.DataColumn
        
        Private columnTransitSubsidyDailySubsidyPercentReduction As Global.System.Data.DataColumn
        
        Private columnImplementEmployeeParkingCashOutCheck As Global.System.Data.DataColumn
        
        Private columnImplementEmployeeParkingCashOutPercentEmployee As Global.System.Data.DataColumn
        
        Private columnImplementEmployeeParkingCashOutPercentReduction As Global.System.Data.DataColumn
        
        Private columnWorkplaceParkingChargeCheck As Global.System.Data.DataColumn
        
        Private columnWorkplaceParkingChargePercentEmployee As Global.System.Data.DataColumn
        
        Private columnWorkplaceParkingChargeCost As Global.System.Data.DataColumn
        
        Private columnWorkplaceParkingChargePercentReduction As Global.System.Data.DataColumn
        
        Private columnEncourageTelecommutingCheck As Global.System.Data.DataColumn
        
        Private columnEncourageTelecommutingPercentEmployee9_80 As Global.System.Data.DataColumn
        
        Private columnEncourageTelecommutingPercentEmployee4_40 As Global.System.Data.DataColumn
        
        Private columnEncourageTelecommutingPercentEmployee1_5days As Global.System.Data.DataColumn
        
        Private columnEncourageTelecommutingPercentEmployee9_80PR As Global.System.Data.DataColumn
        
        Private columnEncourageTelecommutingPercentEmployee4_40PR As Global.System.Data.DataColumn
        
        Private columnEncourageTelecommutingPercentEmployee1_5daysPR As Global.System.Data.DataColumn
        
        Private columnMarketCommuteTripReductionOptionCheck As Global.System.Data.DataColumn
        
        Private columnMarketCommuteTripReductionOptionPercentEmployee As Global.System.Data.DataColumn
        
        Private columnEmployeeVanpoolCheck As Global.System.Data.DataColumn
        
        Private columnEmployeeVanpoolPercentEmployee As Global.System.Data.DataColumn
        
        Private columnEmployeeVanpoolPercentModeShare As Global.System.Data.DataColumn
        
        Private columnProvideRideSharingProgramCheck As Global.System.Data.DataColumn
        
        Private columnProvideRideSharingProgramPercentEmployee As Global.System.Data.DataColumn
        
        Private columnProvideRideSharingProgramPercentReduction As Global.System.Data.DataColumn
        
        Private columnImplementSchoolBusProgramCheck As Global.System.Data.DataColumn
        
        Private columnImplementSchoolBusProgramPercentFamilyUsing As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCommuteMitigation"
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
        Public ReadOnly Property CommuteProjectSettingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommuteProjectSetting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementTripReductionProgramCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementTripReductionProgramCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementTripReductionProgramPercentEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementTripReductionProgramPercentEmployee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementTripReductionProgramTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementTripReductionProgramType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementTripReductionProgramPercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementTripReductionProgramPercentReduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransitSubsidyCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransitSubsidyCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransitSubsidyPercentEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransitSubsidyPercentEmployee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransitSubsidyDailySubsidyAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransitSubsidyDailySubsidyAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransitSubsidyDailySubsidyPercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransitSubsidyDailySubsidyPercentReduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementEmployeeParkingCashOutCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementEmployeeParkingCashOutCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementEmployeeParkingCashOutPercentEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementEmployeeParkingCashOutPercentEmployee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementEmployeeParkingCashOutPercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementEmployeeParkingCashOutPercentReduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WorkplaceParkingChargeCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkplaceParkingChargeCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WorkplaceParkingChargePercentEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkplaceParkingChargePercentEmployee
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCommuteMitigationRowChanging As tblCommuteMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCommuteMitigationRowChanged As tblCommuteMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCommuteMitigationRowDeleting As tblCommuteMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCommuteMitigationRowDeleted As tblCommuteMitigationRowChangeEventHandler
        
    End Class
    
End Class
