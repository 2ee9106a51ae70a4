Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblAreaMitigationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAreaMitigationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLandscapeLawnmowerCheck = MyBase.Columns("LandscapeLawnmowerCheck")
            Me.columnLandscapeLawnmowerPercentElectric = MyBase.Columns("LandscapeLawnmowerPercentElectric")
            Me.columnLandscapeLeafblowerCheck = MyBase.Columns("LandscapeLeafblowerCheck")
            Me.columnLandscapeLeafblowerPercentElectric = MyBase.Columns("LandscapeLeafblowerPercentElectric")
            Me.columnLandscapeChainsawCheck = MyBase.Columns("LandscapeChainsawCheck")
            Me.columnLandscapeChainsawPercentElectric = MyBase.Columns("LandscapeChainsawPercentElectric")
            Me.columnUseLowVOCPaintResidentialInteriorCheck = MyBase.Columns("UseLowVOCPaintResidentialInteriorCheck")
            Me.columnUseLowVOCPaintResidentialInteriorValue = MyBase.Columns("UseLowVOCPaintResidentialInteriorValue")
            Me.columnUseLowVOCPaintResidentialExteriorCheck = MyBase.Columns("UseLowVOCPaintResidentialExteriorCheck")
            Me.columnUseLowVOCPaintResidentialExteriorValue = MyBase.Columns("UseLowVOCPaintResidentialExteriorValue")
            Me.columnUseLowVOCPaintNonresidentialInteriorCheck = MyBase.Columns("UseLowVOCPaintNonresidentialInteriorCheck")
            Me.columnUseLowVOCPaintNonresidentialInteriorValue = MyBase.Columns("UseLowVOCPaintNonresidentialInteriorValue")
            Me.columnUseLowVOCPaintNonresidentialExteriorCheck = MyBase.Columns("UseLowVOCPaintNonresidentialExteriorCheck")
            Me.columnUseLowVOCPaintNonresidentialExteriorValue = MyBase.Columns("UseLowVOCPaintNonresidentialExteriorValue")
            Me.columnHearthOnlyNaturalGasHearthCheck = MyBase.Columns("HearthOnlyNaturalGasHearthCheck")
            Me.columnNoHearthCheck = MyBase.Columns("NoHearthCheck")
            Me.columnUseLowVOCCleaningSuppliesCheck = MyBase.Columns("UseLowVOCCleaningSuppliesCheck")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLandscapeLawnmowerCheck = New Global.System.Data.DataColumn("LandscapeLawnmowerCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLandscapeLawnmowerCheck)
            Me.columnLandscapeLawnmowerPercentElectric = New Global.System.Data.DataColumn("LandscapeLawnmowerPercentElectric", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLandscapeLawnmowerPercentElectric)
            Me.columnLandscapeLeafblowerCheck = New Global.System.Data.DataColumn("LandscapeLeafblowerCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLandscapeLeafblowerCheck)
            Me.columnLandscapeLeafblowerPercentElectric = New Global.System.Data.DataColumn("LandscapeLeafblowerPercentElectric", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLandscapeLeafblowerPercentElectric)
            Me.columnLandscapeChainsawCheck = New Global.System.Data.DataColumn("LandscapeChainsawCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLandscapeChainsawCheck)
            Me.columnLandscapeChainsawPercentElectric = New Global.System.Data.DataColumn("LandscapeChainsawPercentElectric", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLandscapeChainsawPercentElectric)
            Me.columnUseLowVOCPaintResidentialInteriorCheck = New Global.System.Data.DataColumn("UseLowVOCPaintResidentialInteriorCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseLowVOCPaintResidentialInteriorCheck)
            Me.columnUseLowVOCPaintResidentialInteriorValue = New Global.System.Data.DataColumn("UseLowVOCPaintResidentialInteriorValue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseLowVOCPaintResidentialInteriorValue)
            Me.columnUseLowVOCPaintResidentialExteriorCheck = New Global.System.Data.DataColumn("UseLowVOCPaintResidentialExteriorCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseLowVOCPaintResidentialExteriorCheck)
            Me.columnUseLowVOCPaintResidentialExteriorValue = New Global.System.Data.DataColumn("UseLowVOCPaintResidentialExteriorValue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseLowVOCPaintResidentialExteriorValue)
            Me.columnUseLowVOCPaintNonresidentialInteriorCheck = New Global.System.Data.DataColumn("UseLowVOCPaintNonresidentialInteriorCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseLowVOCPaintNonresidentialInteriorCheck)
            Me.columnUseLowVOCPaintNonresidentialInteriorValue = New Global.System.Data.DataColumn("UseLowVOCPaintNonresidentialInteriorValue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseLowVOCPaintNonresidentialInteriorValue)
            Me.columnUseLowVOCPaintNonresidentialExteriorCheck = New Global.System.Data.DataColumn("UseLowVOCPaintNonresidentialExteriorCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseLowVOCPaintNonresidentialExteriorCheck)
            Me.columnUseLowVOCPaintNonresidentialExteriorValue = New Global.System.Data.DataColumn("UseLowVOCPaintNonresidentialExteriorValue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseLowVOCPaintNonresidentialExteriorValue)
            Me.columnHearthOnlyNaturalGasHearthCheck = New Global.System.Data.DataColumn("HearthOnlyNaturalGasHearthCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHearthOnlyNaturalGasHearthCheck)
            Me.columnNoHearthCheck = New Global.System.Data.DataColumn("NoHearthCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoHearthCheck)
            Me.columnUseLowVOCCleaningSuppliesCheck = New Global.System.Data.DataColumn("UseLowVOCCleaningSuppliesCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseLowVOCCleaningSuppliesCheck)
            Me.columnLandscapeLawnmowerCheck.AllowDBNull = false
            Me.columnLandscapeLeafblowerCheck.AllowDBNull = false
            Me.columnLandscapeChainsawCheck.AllowDBNull = false
            Me.columnUseLowVOCPaintResidentialInteriorCheck.AllowDBNull = false
            Me.columnUseLowVOCPaintResidentialExteriorCheck.AllowDBNull = false
            Me.columnUseLowVOCPaintNonresidentialInteriorCheck.AllowDBNull = false
            Me.columnUseLowVOCPaintNonresidentialExteriorCheck.AllowDBNull = false
            Me.columnHearthOnlyNaturalGasHearthCheck.AllowDBNull = false
            Me.columnNoHearthCheck.AllowDBNull = false
            Me.columnUseLowVOCCleaningSuppliesCheck.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblAreaMitigationRow() As tblAreaMitigationRow
            Return CType(Me.NewRow,tblAreaMitigationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblAreaMitigationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblAreaMitigationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblAreaMitigationRowChangedEvent) Is Nothing) Then
                RaiseEvent tblAreaMitigationRowChanged(Me, New tblAreaMitigationRowChangeEvent(CType(e.Row,tblAreaMitigationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblAreaMitigationRowChangingEvent) Is Nothing) Then
                RaiseEvent tblAreaMitigationRowChanging(Me, New tblAreaMitigationRowChangeEvent(CType(e.Row,tblAreaMitigationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblAreaMitigationRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblAreaMitigationRowDeleted(Me, New tblAreaMitigationRowChangeEvent(CType(e.Row,tblAreaMitigationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblAreaMitigationRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblAreaMitigationRowDeleting(Me, New tblAreaMitigationRowChangeEvent(CType(e.Row,tblAreaMitigationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblAreaMitigationRow(ByVal row As tblAreaMitigationRow)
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
            attribute2.FixedValue = "tblAreaMitigationDataTable"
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
    Partial Public Class tblApplianceMitigationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblApplianceMitigationRow)
        
        Private columnLineID As Global.System.Data.DataColumn
        
        Private columnApplianceType As Global.System.Data.DataColumn
        
        Private columnApplianceLandUseSubType As Global.System.Data.DataColumn
        
        Private columnPercentImprovement As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblApplianceMitigation"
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
        Public ReadOnly Property LineIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApplianceTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplianceType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApplianceLandUseSubTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplianceLandUseSubType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentImprovementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentImprovement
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblApplianceMitigationRow
            Get
                Return CType(Me.Rows(index),tblApplianceMitigationRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblApplianceMitigationRowChanging As tblApplianceMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblApplianceMitigationRowChanged As tblApplianceMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblApplianceMitigationRowDeleting As tblApplianceMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblApplianceMitigationRowDeleted As tblApplianceMitigationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblApplianceMitigationRow(ByVal row As tblApplianceMitigationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblApplianceMitigationRow(ByVal LineID As Integer, ByVal ApplianceType As String, ByVal ApplianceLandUseSubType As String, ByVal PercentImprovement As Double) As tblApplianceMitigationRow
            Dim rowtblApplianceMitigationRow As tblApplianceMitigationRow = CType(Me.NewRow,tblApplianceMitigationRow)
            Dim columnValuesArray() As Object = New Object() {LineID, ApplianceType, ApplianceLandUseSubType, PercentImprovement}
            rowtblApplianceMitigationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblApplianceMitigationRow)
            Return rowtblApplianceMitigationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLineID(ByVal LineID As Integer) As tblApplianceMitigationRow
            Return CType(Me.Rows.Find(New Object() {LineID}),tblApplianceMitigationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblApplianceMitigationDataTable = CType(MyBase.Clone,tblApplianceMitigationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblApplianceMitigationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLineID = MyBase.Columns("LineID")
            Me.columnApplianceType = MyBase.Columns("ApplianceType")
            Me.columnApplianceLandUseSubType = MyBase.Columns("ApplianceLandUseSubType")
            Me.columnPercentImprovement = MyBase.Columns("PercentImprovement")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLineID = New Global.System.Data.DataColumn("LineID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineID)
            Me.columnApplianceType = New Global.System.Data.DataColumn("ApplianceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplianceType)
            Me.columnApplianceLandUseSubType = New Global.System.Data.DataColumn("ApplianceLandUseSubType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplianceLandUseSubType)
            Me.columnPercentImprovement = New Global.System.Data.DataColumn("PercentImprovement", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentImprovement)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLineID}, true))
            Me.columnLineID.AllowDBNull = false
            Me.columnLineID.Unique = true
            Me.columnApplianceType.MaxLength = 30
            Me.columnApplianceLandUseSubType.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblApplianceMitigationRow() As tblApplianceMitigationRow
            Return CType(Me.NewRow,tblApplianceMitigationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblApplianceMitigationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblApplianceMitigationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblApplianceMitigationRowChangedEvent) Is Nothing) Then
                RaiseEvent tblApplianceMitigationRowChanged(Me, New tblApplianceMitigationRowChangeEvent(CType(e.Row,tblApplianceMitigationRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
