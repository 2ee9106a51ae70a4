Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCommuteMitigationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCommuteMitigationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCommuteMitigationRowChanged(Me, New tblCommuteMitigationRowChangeEvent(CType(e.Row,tblCommuteMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCommuteMitigationRowChanging(Me, New tblCommuteMitigationRowChangeEvent(CType(e.Row,tblCommuteMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCommuteMitigationRowDeleted(Me, New tblCommuteMitigationRowChangeEvent(CType(e.Row,tblCommuteMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCommuteMitigationRowDeleting(Me, New tblCommuteMitigationRowChangeEvent(CType(e.Row,tblCommuteMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblCommuteMitigationRow(ByVal row As tblCommuteMitigationRow)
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
            attribute2.FixedValue = "tblCommuteMitigationDataTable"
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
    Partial Public Class tblConstDustMitigationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblConstDustMitigationRow)
        
        Private columnSoilStabilizerCheck As Global.System.Data.DataColumn
        
        Private columnSoilStabilizerPM10PercentReduction As Global.System.Data.DataColumn
        
        Private columnSoilStabilizerPM25PercentReduction As Global.System.Data.DataColumn
        
        Private columnReplaceGroundCoverCheck As Global.System.Data.DataColumn
        
        Private columnReplaceGroundCoverPM10PercentReduction As Global.System.Data.DataColumn
        
        Private columnReplaceGroundCoverPM25PercentReduction As Global.System.Data.DataColumn
        
        Private columnWaterExposedAreaCheck As Global.System.Data.DataColumn
        
        Private columnWaterExposedAreaFrequency As Global.System.Data.DataColumn
        
        Private columnWaterExposedAreaPM10PercentReduction As Global.System.Data.DataColumn
        
        Private columnWaterExposedAreaPM25PercentReduction As Global.System.Data.DataColumn
        
        Private columnWaterUnpavedRoadMoistureContentCheck As Global.System.Data.DataColumn
        
        Private columnWaterUnpavedRoadVehicleSpeedCheck As Global.System.Data.DataColumn
        
        Private columnWaterUnpavedRoadMoistureContent As Global.System.Data.DataColumn
        
        Private columnWaterUnpavedRoadVehicleSpeed As Global.System.Data.DataColumn
        
        Private columnCleanPavedRoadCheck As Global.System.Data.DataColumn
        
        Private columnCleanPavedRoadPercentReduction As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblConstDustMitigation"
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
        Public ReadOnly Property SoilStabilizerCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoilStabilizerCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SoilStabilizerPM10PercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoilStabilizerPM10PercentReduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SoilStabilizerPM25PercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoilStabilizerPM25PercentReduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReplaceGroundCoverCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReplaceGroundCoverCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReplaceGroundCoverPM10PercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReplaceGroundCoverPM10PercentReduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReplaceGroundCoverPM25PercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReplaceGroundCoverPM25PercentReduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaterExposedAreaCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaterExposedAreaCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaterExposedAreaFrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaterExposedAreaFrequency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaterExposedAreaPM10PercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaterExposedAreaPM10PercentReduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaterExposedAreaPM25PercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaterExposedAreaPM25PercentReduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaterUnpavedRoadMoistureContentCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaterUnpavedRoadMoistureContentCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaterUnpavedRoadVehicleSpeedCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaterUnpavedRoadVehicleSpeedCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaterUnpavedRoadMoistureContentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaterUnpavedRoadMoistureContent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaterUnpavedRoadVehicleSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaterUnpavedRoadVehicleSpeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CleanPavedRoadCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCleanPavedRoadCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CleanPavedRoadPercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCleanPavedRoadPercentReduction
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblConstDustMitigationRow
            Get
                Return CType(Me.Rows(index),tblConstDustMitigationRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblConstDustMitigationRowChanging As tblConstDustMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblConstDustMitigationRowChanged As tblConstDustMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblConstDustMitigationRowDeleting As tblConstDustMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblConstDustMitigationRowDeleted As tblConstDustMitigationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblConstDustMitigationRow(ByVal row As tblConstDustMitigationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblConstDustMitigationRow(ByVal SoilStabilizerCheck As Boolean, ByVal SoilStabilizerPM10PercentReduction As Double, ByVal SoilStabilizerPM25PercentReduction As Double, ByVal ReplaceGroundCoverCheck As Boolean, ByVal ReplaceGroundCoverPM10PercentReduction As Double, ByVal ReplaceGroundCoverPM25PercentReduction As Double, ByVal WaterExposedAreaCheck As Boolean, ByVal WaterExposedAreaFrequency As Double, ByVal WaterExposedAreaPM10PercentReduction As Double, ByVal WaterExposedAreaPM25PercentReduction As Double, ByVal WaterUnpavedRoadMoistureContentCheck As Boolean, ByVal WaterUnpavedRoadVehicleSpeedCheck As Boolean, ByVal WaterUnpavedRoadMoistureContent As Double, ByVal WaterUnpavedRoadVehicleSpeed As Double, ByVal CleanPavedRoadCheck As Boolean, ByVal CleanPavedRoadPercentReduction As Double) As tblConstDustMitigationRow
            Dim rowtblConstDustMitigationRow As tblConstDustMitigationRow = CType(Me.NewRow,tblConstDustMitigationRow)
            Dim columnValuesArray() As Object = New Object() {SoilStabilizerCheck, SoilStabilizerPM10PercentReduction, SoilStabilizerPM25PercentReduction, ReplaceGroundCoverCheck, ReplaceGroundCoverPM10PercentReduction, ReplaceGroundCoverPM25PercentReduction, WaterExposedAreaCheck, WaterExposedAreaFrequency, WaterExposedAreaPM10PercentReduction, WaterExposedAreaPM25PercentReduction, WaterUnpavedRoadMoistureContentCheck, WaterUnpavedRoadVehicleSpeedCheck, WaterUnpavedRoadMoistureContent, WaterUnpavedRoadVehicleSpeed, CleanPavedRoadCheck, CleanPavedRoadPercentReduction}
            rowtblConstDustMitigationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblConstDustMitigationRow)
            Return rowtblConstDustMitigationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblConstDustMitigationDataTable = CType(MyBase.Clone,tblConstDustMitigationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblConstDustMitigationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSoilStabilizerCheck = MyBase.Columns("SoilStabilizerCheck")
            Me.columnSoilStabilizerPM10PercentReduction = MyBase.Columns("SoilStabilizerPM10PercentReduction")
            Me.columnSoilStabilizerPM25PercentReduction = MyBase.Columns("SoilStabilizerPM25PercentReduction")
            Me.columnReplaceGroundCoverCheck = MyBase.Columns("ReplaceGroundCoverCheck")
            Me.columnReplaceGroundCoverPM10PercentReduction = MyBase.Columns("ReplaceGroundCoverPM10PercentReduction")
            Me.columnReplaceGroundCoverPM25PercentReduction = MyBase.Columns("ReplaceGroundCoverPM25PercentReduction")
            Me.columnWaterExposedAreaCheck = MyBase.Columns("WaterExposedAreaCheck")
            Me.columnWaterExposedAreaFrequency = MyBase.Columns("WaterExposedAreaFrequency")
            Me.columnWaterExposedAreaPM10PercentReduction = MyBase.Columns("WaterExposedAreaPM10PercentReduction")
            Me.columnWaterExposedAreaPM25PercentReduction = MyBase.Columns("WaterExposedAreaPM25PercentReduction")
            Me.columnWaterUnpavedRoadMoistureContentCheck = MyBase.Columns("WaterUnpavedRoadMoistureContentCheck")
            Me.columnWaterUnpavedRoadVehicleSpeedCheck = MyBase.Columns("WaterUnpavedRoadVehicleSpeedCheck")
            Me.columnWaterUnpavedRoadMoistureContent = MyBase.Columns("WaterUnpavedRoadMoistureContent")
            Me.columnWaterUnpavedRoadVehicleSpeed = MyBase.Columns("WaterUnpavedRoadVehicleSpeed")
            Me.columnCleanPavedRoadCheck = MyBase.Columns("CleanPavedRoadCheck")
            Me.columnCleanPavedRoadPercentReduction = MyBase.Columns("CleanPavedRoadPercentReduction")
        End Sub
        
    End Class
    
End Class
