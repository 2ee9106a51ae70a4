Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblApplianceMitigationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblApplianceMitigationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblApplianceMitigationRowChanging(Me, New tblApplianceMitigationRowChangeEvent(CType(e.Row,tblApplianceMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblApplianceMitigationRowDeleted(Me, New tblApplianceMitigationRowChangeEvent(CType(e.Row,tblApplianceMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblApplianceMitigationRowDeleting(Me, New tblApplianceMitigationRowChangeEvent(CType(e.Row,tblApplianceMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblApplianceMitigationRow(ByVal row As tblApplianceMitigationRow)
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
            attribute2.FixedValue = "tblApplianceMitigationDataTable"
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
    Partial Public Class tblWaterMitigationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblWaterMitigationRow)
        
        Private columnApplyWaterConservationStrategyCheck As Global.System.Data.DataColumn
        
        Private columnApplyWaterConservationStrategyPercentReductionIndoor As Global.System.Data.DataColumn
        
        Private columnApplyWaterConservationStrategyPercentReductionOutdoor As Global.System.Data.DataColumn
        
        Private columnUseReclaimedWaterCheck As Global.System.Data.DataColumn
        
        Private columnPercentOutdoorReclaimedWaterUse As Global.System.Data.DataColumn
        
        Private columnPercentIndoorReclaimedWaterUse As Global.System.Data.DataColumn
        
        Private columnUseGreyWaterCheck As Global.System.Data.DataColumn
        
        Private columnPercentOutdoorGreyWaterUse As Global.System.Data.DataColumn
        
        Private columnPercentIndoorGreyWaterUse As Global.System.Data.DataColumn
        
        Private columnInstallLowFlowBathroomFaucetCheck As Global.System.Data.DataColumn
        
        Private columnPercentReductionInFlowBathroomFaucet As Global.System.Data.DataColumn
        
        Private columnInstallLowFlowKitchenFaucetCheck As Global.System.Data.DataColumn
        
        Private columnPercentReductionInFlowKitchenFaucet As Global.System.Data.DataColumn
        
        Private columnInstallLowFlowToiletCheck As Global.System.Data.DataColumn
        
        Private columnPercentReductionInFlowToilet As Global.System.Data.DataColumn
        
        Private columnInstallLowFlowShowerCheck As Global.System.Data.DataColumn
        
        Private columnPercentReductionInFlowShower As Global.System.Data.DataColumn
        
        Private columnTurfReductionCheck As Global.System.Data.DataColumn
        
        Private columnTurfReductionTurfArea As Global.System.Data.DataColumn
        
        Private columnTurfReductionPercentReduction As Global.System.Data.DataColumn
        
        Private columnEvapotranspiration As Global.System.Data.DataColumn
        
        Private columnUseWaterEfficientIrrigationSystemCheck As Global.System.Data.DataColumn
        
        Private columnUseWaterEfficientIrrigationSystemPercentReduction As Global.System.Data.DataColumn
        
        Private columnWaterEfficientLandscapeCheck As Global.System.Data.DataColumn
        
        Private columnMAWA As Global.System.Data.DataColumn
        
        Private columnETWU As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblWaterMitigation"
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
        Public ReadOnly Property ApplyWaterConservationStrategyCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplyWaterConservationStrategyCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApplyWaterConservationStrategyPercentReductionIndoorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplyWaterConservationStrategyPercentReductionIndoor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApplyWaterConservationStrategyPercentReductionOutdoorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplyWaterConservationStrategyPercentReductionOutdoor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseReclaimedWaterCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseReclaimedWaterCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentOutdoorReclaimedWaterUseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentOutdoorReclaimedWaterUse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentIndoorReclaimedWaterUseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentIndoorReclaimedWaterUse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseGreyWaterCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseGreyWaterCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentOutdoorGreyWaterUseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentOutdoorGreyWaterUse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentIndoorGreyWaterUseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentIndoorGreyWaterUse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InstallLowFlowBathroomFaucetCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallLowFlowBathroomFaucetCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentReductionInFlowBathroomFaucetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentReductionInFlowBathroomFaucet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InstallLowFlowKitchenFaucetCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallLowFlowKitchenFaucetCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentReductionInFlowKitchenFaucetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentReductionInFlowKitchenFaucet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InstallLowFlowToiletCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallLowFlowToiletCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentReductionInFlowToiletColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentReductionInFlowToilet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InstallLowFlowShowerCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallLowFlowShowerCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentReductionInFlowShowerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentReductionInFlowShower
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TurfReductionCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurfReductionCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TurfReductionTurfAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurfReductionTurfArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TurfReductionPercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurfReductionPercentReduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EvapotranspirationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvapotranspiration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseWaterEfficientIrrigationSystemCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseWaterEfficientIrrigationSystemCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseWaterEfficientIrrigationSystemPercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseWaterEfficientIrrigationSystemPercentReduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaterEfficientLandscapeCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaterEfficientLandscapeCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MAWAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAWA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ETWUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnETWU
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblWaterMitigationRow
            Get
                Return CType(Me.Rows(index),tblWaterMitigationRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblWaterMitigationRowChanging As tblWaterMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblWaterMitigationRowChanged As tblWaterMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblWaterMitigationRowDeleting As tblWaterMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblWaterMitigationRowDeleted As tblWaterMitigationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblWaterMitigationRow(ByVal row As tblWaterMitigationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblWaterMitigationRow( _
                    ByVal ApplyWaterConservationStrategyCheck As Boolean,  _
                    ByVal ApplyWaterConservationStrategyPercentReductionIndoor As Double,  _
                    ByVal ApplyWaterConservationStrategyPercentReductionOutdoor As Double,  _
                    ByVal UseReclaimedWaterCheck As Boolean,  _
                    ByVal PercentOutdoorReclaimedWaterUse As Double,  _
                    ByVal PercentIndoorReclaimedWaterUse As Double,  _
                    ByVal UseGreyWaterCheck As Boolean,  _
                    ByVal PercentOutdoorGreyWaterUse As Double,  _
                    ByVal PercentIndoorGreyWaterUse As Double,  _
                    ByVal InstallLowFlowBathroomFaucetCheck As Boolean,  _
                    ByVal PercentReductionInFlowBathroomFaucet As Double,  _
                    ByVal InstallLowFlowKitchenFaucetCheck As Boolean,  _
                    ByVal PercentReductionInFlowKitchenFaucet As Double,  _
                    ByVal InstallLowFlowToiletCheck As Boolean,  _
                    ByVal PercentReductionInFlowToilet As Double,  _
                    ByVal InstallLowFlowShowerCheck As Boolean,  _
                    ByVal PercentReductionInFlowShower As Double,  _
                    ByVal TurfReductionCheck As Boolean,  _
                    ByVal TurfReductionTurfArea As Double,  _
                    ByVal TurfReductionPercentReduction As Double,  _
                    ByVal Evapotranspiration As Double,  _
                    ByVal UseWaterEfficientIrrigationSystemCheck As Boolean,  _
                    ByVal UseWaterEfficientIrrigationSystemPercentReduction As Double,  _
                    ByVal WaterEfficientLandscapeCheck As Boolean,  _
                    ByVal MAWA As Double,  _
                    ByVal ETWU As Double) As tblWaterMitigationRow
            Dim rowtblWaterMitigationRow As tblWaterMitigationRow = CType(Me.NewRow,tblWaterMitigationRow)
            Dim columnValuesArray() As Object = New Object() {ApplyWaterConservationStrategyCheck, ApplyWaterConservationStrategyPercentReductionIndoor, ApplyWaterConservationStrategyPercentReductionOutdoor, UseReclaimedWaterCheck, PercentOutdoorReclaimedWaterUse, PercentIndoorReclaimedWaterUse, UseGreyWaterCheck, PercentOutdoorGreyWaterUse, PercentIndoorGreyWaterUse, InstallLowFlowBathroomFaucetCheck, PercentReductionInFlowBathroomFaucet, InstallLowFlowKitchenFaucetCheck, PercentReductionInFlowKitchenFaucet, InstallLowFlowToiletCheck, PercentReductionInFlowToilet, InstallLowFlowShowerCheck, PercentReductionInFlowShower, TurfReductionCheck, TurfReductionTurfArea, TurfReductionPercentReduction, Evapotranspiration, UseWaterEfficientIrrigationSystemCheck, UseWaterEfficientIrrigationSystemPercentReduction, WaterEfficientLandscapeCheck, MAWA, ETWU}
            rowtblWaterMitigationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblWaterMitigationRow)
            Return rowtblWaterMitigationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblWaterMitigationDataTable = CType(MyBase.Clone,tblWaterMitigationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblWaterMitigationDataTable()
        End Function
        
    End Class
    
End Class
