Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblConstEquipMitigationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblConstEquipMitigationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLineID = Me.Columns("LineID")
            Me.columnConstMitigationEquipmentType = Me.Columns("ConstMitigationEquipmentType")
            Me.columnFuelType = Me.Columns("FuelType")
            Me.columnTier = Me.Columns("Tier")
            Me.columnNumberOfEquipmentMitigated = Me.Columns("NumberOfEquipmentMitigated")
            Me.columnDPF = Me.Columns("DPF")
            Me.columnOxidationCatalyst = Me.Columns("OxidationCatalyst")
            Me.columnTotalNumberOfEquipmentMitigated = Me.Columns("TotalNumberOfEquipmentMitigated")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLineID = New Global.System.Data.DataColumn("LineID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineID)
            Me.columnConstMitigationEquipmentType = New Global.System.Data.DataColumn("ConstMitigationEquipmentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstMitigationEquipmentType)
            Me.columnFuelType = New Global.System.Data.DataColumn("FuelType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuelType)
            Me.columnTier = New Global.System.Data.DataColumn("Tier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTier)
            Me.columnNumberOfEquipmentMitigated = New Global.System.Data.DataColumn("NumberOfEquipmentMitigated", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfEquipmentMitigated)
            Me.columnDPF = New Global.System.Data.DataColumn("DPF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPF)
            Me.columnOxidationCatalyst = New Global.System.Data.DataColumn("OxidationCatalyst", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOxidationCatalyst)
            Me.columnTotalNumberOfEquipmentMitigated = New Global.System.Data.DataColumn("TotalNumberOfEquipmentMitigated", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalNumberOfEquipmentMitigated)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLineID}, true))
            Me.columnLineID.AllowDBNull = false
            Me.columnLineID.Unique = true
            Me.columnConstMitigationEquipmentType.MaxLength = 100
            Me.columnFuelType.MaxLength = 30
            Me.columnTier.MaxLength = 30
            Me.columnDPF.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblConstEquipMitigationRow() As tblConstEquipMitigationRow
            Return CType(Me.NewRow,tblConstEquipMitigationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblConstEquipMitigationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblConstEquipMitigationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblConstEquipMitigationRowChanged(Me, New tblConstEquipMitigationRowChangeEvent(CType(e.Row,tblConstEquipMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblConstEquipMitigationRowChanging(Me, New tblConstEquipMitigationRowChangeEvent(CType(e.Row,tblConstEquipMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblConstEquipMitigationRowDeleted(Me, New tblConstEquipMitigationRowChangeEvent(CType(e.Row,tblConstEquipMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblConstEquipMitigationRowDeleting(Me, New tblConstEquipMitigationRowChangeEvent(CType(e.Row,tblConstEquipMitigationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblConstEquipMitigationRow(ByVal row As tblConstEquipMitigationRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CalEEModDataSet = New CalEEModDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblConstEquipMitigationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class tblAreaMitigationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAreaMitigationRow)
        
        Private columnLandscapeLawnmowerCheck As Global.System.Data.DataColumn
        
        Private columnLandscapeLawnmowerPercentElectric As Global.System.Data.DataColumn
        
        Private columnLandscapeLeafblowerCheck As Global.System.Data.DataColumn
        
        Private columnLandscapeLeafblowerPercentElectric As Global.System.Data.DataColumn
        
        Private columnLandscapeChainsawCheck As Global.System.Data.DataColumn
        
        Private columnLandscapeChainsawPercentElectric As Global.System.Data.DataColumn
        
        Private columnUseLowVOCPaintResidentialInteriorCheck As Global.System.Data.DataColumn
        
        Private columnUseLowVOCPaintResidentialInteriorValue As Global.System.Data.DataColumn
        
        Private columnUseLowVOCPaintResidentialExteriorCheck As Global.System.Data.DataColumn
        
        Private columnUseLowVOCPaintResidentialExteriorValue As Global.System.Data.DataColumn
        
        Private columnUseLowVOCPaintNonresidentialInteriorCheck As Global.System.Data.DataColumn
        
        Private columnUseLowVOCPaintNonresidentialInteriorValue As Global.System.Data.DataColumn
        
        Private columnUseLowVOCPaintNonresidentialExteriorCheck As Global.System.Data.DataColumn
        
        Private columnUseLowVOCPaintNonresidentialExteriorValue As Global.System.Data.DataColumn
        
        Private columnHearthOnlyNaturalGasHearthCheck As Global.System.Data.DataColumn
        
        Private columnNoHearthCheck As Global.System.Data.DataColumn
        
        Private columnUseLowVOCCleaningSuppliesCheck As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblAreaMitigation"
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
        Public ReadOnly Property LandscapeLawnmowerCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLandscapeLawnmowerCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LandscapeLawnmowerPercentElectricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLandscapeLawnmowerPercentElectric
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LandscapeLeafblowerCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLandscapeLeafblowerCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LandscapeLeafblowerPercentElectricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLandscapeLeafblowerPercentElectric
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LandscapeChainsawCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLandscapeChainsawCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LandscapeChainsawPercentElectricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLandscapeChainsawPercentElectric
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseLowVOCPaintResidentialInteriorCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseLowVOCPaintResidentialInteriorCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseLowVOCPaintResidentialInteriorValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseLowVOCPaintResidentialInteriorValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseLowVOCPaintResidentialExteriorCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseLowVOCPaintResidentialExteriorCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseLowVOCPaintResidentialExteriorValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseLowVOCPaintResidentialExteriorValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseLowVOCPaintNonresidentialInteriorCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseLowVOCPaintNonresidentialInteriorCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseLowVOCPaintNonresidentialInteriorValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseLowVOCPaintNonresidentialInteriorValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseLowVOCPaintNonresidentialExteriorCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseLowVOCPaintNonresidentialExteriorCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseLowVOCPaintNonresidentialExteriorValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseLowVOCPaintNonresidentialExteriorValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HearthOnlyNaturalGasHearthCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHearthOnlyNaturalGasHearthCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoHearthCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoHearthCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseLowVOCCleaningSuppliesCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseLowVOCCleaningSuppliesCheck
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblAreaMitigationRow
            Get
                Return CType(Me.Rows(index),tblAreaMitigationRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAreaMitigationRowChanging As tblAreaMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAreaMitigationRowChanged As tblAreaMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAreaMitigationRowDeleting As tblAreaMitigationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAreaMitigationRowDeleted As tblAreaMitigationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblAreaMitigationRow(ByVal row As tblAreaMitigationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblAreaMitigationRow(ByVal LandscapeLawnmowerCheck As Boolean, ByVal LandscapeLawnmowerPercentElectric As Double, ByVal LandscapeLeafblowerCheck As Boolean, ByVal LandscapeLeafblowerPercentElectric As Double, ByVal LandscapeChainsawCheck As Boolean, ByVal LandscapeChainsawPercentElectric As Double, ByVal UseLowVOCPaintResidentialInteriorCheck As Boolean, ByVal UseLowVOCPaintResidentialInteriorValue As Double, ByVal UseLowVOCPaintResidentialExteriorCheck As Boolean, ByVal UseLowVOCPaintResidentialExteriorValue As Double, ByVal UseLowVOCPaintNonresidentialInteriorCheck As Boolean, ByVal UseLowVOCPaintNonresidentialInteriorValue As Double, ByVal UseLowVOCPaintNonresidentialExteriorCheck As Boolean, ByVal UseLowVOCPaintNonresidentialExteriorValue As Double, ByVal HearthOnlyNaturalGasHearthCheck As Boolean, ByVal NoHearthCheck As Boolean, ByVal UseLowVOCCleaningSuppliesCheck As Boolean) As tblAreaMitigationRow
            Dim rowtblAreaMitigationRow As tblAreaMitigationRow = CType(Me.NewRow,tblAreaMitigationRow)
            Dim columnValuesArray() As Object = New Object() {LandscapeLawnmowerCheck, LandscapeLawnmowerPercentElectric, LandscapeLeafblowerCheck, LandscapeLeafblowerPercentElectric, LandscapeChainsawCheck, LandscapeChainsawPercentElectric, UseLowVOCPaintResidentialInteriorCheck, UseLowVOCPaintResidentialInteriorValue, UseLowVOCPaintResidentialExteriorCheck, UseLowVOCPaintResidentialExteriorValue, UseLowVOCPaintNonresidentialInteriorCheck, UseLowVOCPaintNonresidentialInteriorValue, UseLowVOCPaintNonresidentialExteriorCheck, UseLowVOCPaintNonresidentialExteriorValue, HearthOnlyNaturalGasHearthCheck, NoHearthCheck, UseLowVOCCleaningSuppliesCheck}
            rowtblAreaMitigationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblAreaMitigationRow)
            Return rowtblAreaMitigationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblAreaMitigationDataTable = CType(MyBase.Clone,tblAreaMitigationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblAreaMitigationDataTable()
        End Function
        
    End Class
    
End Class
