Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblConstDustMitigationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblConstDustMitigationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSoilStabilizerCheck = New Global.System.Data.DataColumn("SoilStabilizerCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoilStabilizerCheck)
            Me.columnSoilStabilizerPM10PercentReduction = New Global.System.Data.DataColumn("SoilStabilizerPM10PercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoilStabilizerPM10PercentReduction)
            Me.columnSoilStabilizerPM25PercentReduction = New Global.System.Data.DataColumn("SoilStabilizerPM25PercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoilStabilizerPM25PercentReduction)
            Me.columnReplaceGroundCoverCheck = New Global.System.Data.DataColumn("ReplaceGroundCoverCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReplaceGroundCoverCheck)
            Me.columnReplaceGroundCoverPM10PercentReduction = New Global.System.Data.DataColumn("ReplaceGroundCoverPM10PercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReplaceGroundCoverPM10PercentReduction)
            Me.columnReplaceGroundCoverPM25PercentReduction = New Global.System.Data.DataColumn("ReplaceGroundCoverPM25PercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReplaceGroundCoverPM25PercentReduction)
            Me.columnWaterExposedAreaCheck = New Global.System.Data.DataColumn("WaterExposedAreaCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterExposedAreaCheck)
            Me.columnWaterExposedAreaFrequency = New Global.System.Data.DataColumn("WaterExposedAreaFrequency", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterExposedAreaFrequency)
            Me.columnWaterExposedAreaPM10PercentReduction = New Global.System.Data.DataColumn("WaterExposedAreaPM10PercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterExposedAreaPM10PercentReduction)
            Me.columnWaterExposedAreaPM25PercentReduction = New Global.System.Data.DataColumn("WaterExposedAreaPM25PercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterExposedAreaPM25PercentReduction)
            Me.columnWaterUnpavedRoadMoistureContentCheck = New Global.System.Data.DataColumn("WaterUnpavedRoadMoistureContentCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterUnpavedRoadMoistureContentCheck)
            Me.columnWaterUnpavedRoadVehicleSpeedCheck = New Global.System.Data.DataColumn("WaterUnpavedRoadVehicleSpeedCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterUnpavedRoadVehicleSpeedCheck)
            Me.columnWaterUnpavedRoadMoistureContent = New Global.System.Data.DataColumn("WaterUnpavedRoadMoistureContent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterUnpavedRoadMoistureContent)
            Me.columnWaterUnpavedRoadVehicleSpeed = New Global.System.Data.DataColumn("WaterUnpavedRoadVehicleSpeed", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterUnpavedRoadVehicleSpeed)
            Me.columnCleanPavedRoadCheck = New Global.System.Data.DataColumn("CleanPavedRoadCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCleanPavedRoadCheck)
            Me.columnCleanPavedRoadPercentReduction = New Global.System.Data.DataColumn("CleanPavedRoadPercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCleanPavedRoadPercentReduction)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblConstDustMitigationRow() As tblConstDustMitigationRow
            Return CType(Me.NewRow,tblConstDustMitigationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblConstDustMitigationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblConstDustMitigationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblConstDustMitigationRowChanged(Me, New tblConstDustMitigationRowChangeEvent(CType(e.Row,tblConstDustMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblConstDustMitigationRowChanging(Me, New tblConstDustMitigationRowChangeEvent(CType(e.Row,tblConstDustMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblConstDustMitigationRowDeleted(Me, New tblConstDustMitigationRowChangeEvent(CType(e.Row,tblConstDustMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblConstDustMitigationRowDeleting(Me, New tblConstDustMitigationRowChangeEvent(CType(e.Row,tblConstDustMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblConstDustMitigationRow(ByVal row As tblConstDustMitigationRow)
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
            attribute2.FixedValue = "tblConstDustMitigationDataTable"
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
    Partial Public Class tblEnergyMitigationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblEnergyMitigationRow)
        
        Private columnExceedTitle24Check As Global.System.Data.DataColumn
        
        Private columnExceedTitle24CheckPercentImprovement As Global.System.Data.DataColumn
        
        Private columnInstallHighEfficiencyLightingCheck As Global.System.Data.DataColumn
        
        Private columnInstallHighEfficiencyLightingPercentEnergyReduction As Global.System.Data.DataColumn
        
        Private columnOnSiteRenewableEnergyCheck As Global.System.Data.DataColumn
        
        Private columnKwhGeneratedCheck As Global.System.Data.DataColumn
        
        Private columnKwhGenerated As Global.System.Data.DataColumn
        
        Private columnPercentOfElectricityUseGeneratedCheck As Global.System.Data.DataColumn
        
        Private columnPercentOfElectricityUseGenerated As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEnergyMitigation"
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
        Public ReadOnly Property ExceedTitle24CheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExceedTitle24Check
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExceedTitle24CheckPercentImprovementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExceedTitle24CheckPercentImprovement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InstallHighEfficiencyLightingCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallHighEfficiencyLightingCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InstallHighEfficiencyLightingPercentEnergyReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallHighEfficiencyLightingPercentEnergyReduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OnSiteRenewableEnergyCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnSiteRenewableEnergyCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KwhGeneratedCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKwhGeneratedCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KwhGeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKwhGenerated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentOfElectricityUseGeneratedCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentOfElectricityUseGeneratedCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentOfElectricityUseGeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentOfElectricityUseGenerated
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEnergyMitigationRow
            Get
                Return CType(Me.Rows(index),tblEnergyMitigationRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblEnergyMitigationRowChanging As tblEnergyMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblEnergyMitigationRowChanged As tblEnergyMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblEnergyMitigationRowDeleting As tblEnergyMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblEnergyMitigationRowDeleted As tblEnergyMitigationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblEnergyMitigationRow(ByVal row As tblEnergyMitigationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblEnergyMitigationRow(ByVal ExceedTitle24Check As Boolean, ByVal ExceedTitle24CheckPercentImprovement As Double, ByVal InstallHighEfficiencyLightingCheck As Boolean, ByVal InstallHighEfficiencyLightingPercentEnergyReduction As Double, ByVal OnSiteRenewableEnergyCheck As Boolean, ByVal KwhGeneratedCheck As Boolean, ByVal KwhGenerated As Double, ByVal PercentOfElectricityUseGeneratedCheck As Boolean, ByVal PercentOfElectricityUseGenerated As Double) As tblEnergyMitigationRow
            Dim rowtblEnergyMitigationRow As tblEnergyMitigationRow = CType(Me.NewRow,tblEnergyMitigationRow)
            Dim columnValuesArray() As Object = New Object() {ExceedTitle24Check, ExceedTitle24CheckPercentImprovement, InstallHighEfficiencyLightingCheck, InstallHighEfficiencyLightingPercentEnergyReduction, OnSiteRenewableEnergyCheck, KwhGeneratedCheck, KwhGenerated, PercentOfElectricityUseGeneratedCheck, PercentOfElectricityUseGenerated}
            rowtblEnergyMitigationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblEnergyMitigationRow)
            Return rowtblEnergyMitigationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblEnergyMitigationDataTable = CType(MyBase.Clone,tblEnergyMitigationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblEnergyMitigationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnExceedTitle24Check = MyBase.Columns("ExceedTitle24Check")
            Me.columnExceedTitle24CheckPercentImprovement = MyBase.Columns("ExceedTitle24CheckPercentImprovement")
            Me.columnInstallHighEfficiencyLightingCheck = MyBase.Columns("InstallHighEfficiencyLightingCheck")
            Me.columnInstallHighEfficiencyLightingPercentEnergyReduction = MyBase.Columns("InstallHighEfficiencyLightingPercentEnergyReduction")
            Me.columnOnSiteRenewableEnergyCheck = MyBase.Columns("OnSiteRenewableEnergyCheck")
            Me.columnKwhGeneratedCheck = MyBase.Columns("KwhGeneratedCheck")
            Me.columnKwhGenerated = MyBase.Columns("KwhGenerated")
            Me.columnPercentOfElectricityUseGeneratedCheck = MyBase.Columns("PercentOfElectricityUseGeneratedCheck")
            Me.columnPercentOfElectricityUseGenerated = MyBase.Columns("PercentOfElectricityUseGenerated")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnExceedTitle24Check = New Global.System.Data.DataColumn("ExceedTitle24Check", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExceedTitle24Check)
            Me.columnExceedTitle24CheckPercentImprovement = New Global.System.Data.DataColumn("ExceedTitle24CheckPercentImprovement", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExceedTitle24CheckPercentImprovement)
            Me.columnInstallHighEfficiencyLightingCheck = New Global.System.Data.DataColumn("InstallHighEfficiencyLightingCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallHighEfficiencyLightingCheck)
            Me.columnInstallHighEfficiencyLightingPercentEnergyReduction = New Global.System.Data.DataColumn("InstallHighEfficiencyLightingPercentEnergyReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallHighEfficiencyLightingPercentEnergyReduction)
            Me.columnOnSiteRenewableEnergyCheck = New Global.System.Data.DataColumn("OnSiteRenewableEnergyCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnSiteRenewableEnergyCheck)
            Me.columnKwhGeneratedCheck = New Global.System.Data.DataColumn("KwhGeneratedCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKwhGeneratedCheck)
            Me.columnKwhGenerated = New Global.System.Data.DataColumn("KwhGenerated", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKwhGenerated)
            Me.columnPercentOfElectricityUseGeneratedCheck = New Global.System.Data.DataColumn("PercentOfElectricityUseGeneratedCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentOfElectricityUseGeneratedCheck)
            Me.columnPercentOfElectricityUseGenerated = New Global.System.Data.DataColumn("PercentOfElectricityUseGenerated", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentOfElectricityUseGenerated)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblEnergyMitigationRow() As tblEnergyMitigationRow
            Return CType(Me.NewRow,tblEnergyMitigationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblEnergyMitigationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEnergyMitigationRow)
        End Function
        
    End Class
    
End Class
