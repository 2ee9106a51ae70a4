'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CalEEModDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet

    Private tablerptComments As rptCommentsDataTable

    Private tablerptLandUse As rptLandUseDataTable

    Private tablerptReportMain As rptReportMainDataTable

    Private tablerptTripSummary As rptTripSummaryDataTable

    Private tablerptTripType As rptTripTypeDataTable

    Private tablerptReportGenericEmissions As rptReportGenericEmissionsDataTable

    Private tablerptConstructionPhase As rptConstructionPhaseDataTable

    Private tablerptOffRoadEquipment As rptOffRoadEquipmentDataTable

    Private tablerptTripsAndVMT As rptTripsAndVMTDataTable

    Private tablerptDemolition As rptDemolitionDataTable

    Private tabletblVehicleEF As tblVehicleEFDataTable

    Private tabletblOperationalOffRoadEquipment As tblOperationalOffRoadEquipmentDataTable

    Private tabletblConstEquipMitigation As tblConstEquipMitigationDataTable

    Private tabletblAreaMitigation As tblAreaMitigationDataTable

    Private tabletblApplianceMitigation As tblApplianceMitigationDataTable

    Private tabletblWaterMitigation As tblWaterMitigationDataTable

    Private tabletblLandUseMitigation As tblLandUseMitigationDataTable

    Private tabletblCommuteMitigation As tblCommuteMitigationDataTable

    Private tabletblConstDustMitigation As tblConstDustMitigationDataTable

    Private tabletblEnergyMitigation As tblEnergyMitigationDataTable

    Private tabletblWasteMitigation As tblWasteMitigationDataTable

    Private tablerptFugitiveDustMitigation As rptFugitiveDustMitigationDataTable

    Private tabletblDefaultValues As tblDefaultValuesDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("rptComments")) Is Nothing) Then
                MyBase.Tables.Add(New rptCommentsDataTable(ds.Tables("rptComments")))
            End If
            If (Not (ds.Tables("rptLandUse")) Is Nothing) Then
                MyBase.Tables.Add(New rptLandUseDataTable(ds.Tables("rptLandUse")))
            End If
            If (Not (ds.Tables("rptReportMain")) Is Nothing) Then
                MyBase.Tables.Add(New rptReportMainDataTable(ds.Tables("rptReportMain")))
            End If
            If (Not (ds.Tables("rptTripSummary")) Is Nothing) Then
                MyBase.Tables.Add(New rptTripSummaryDataTable(ds.Tables("rptTripSummary")))
            End If
            If (Not (ds.Tables("rptTripType")) Is Nothing) Then
                MyBase.Tables.Add(New rptTripTypeDataTable(ds.Tables("rptTripType")))
            End If
            If (Not (ds.Tables("rptReportGenericEmissions")) Is Nothing) Then
                MyBase.Tables.Add(New rptReportGenericEmissionsDataTable(ds.Tables("rptReportGenericEmissions")))
            End If
            If (Not (ds.Tables("rptConstructionPhase")) Is Nothing) Then
                MyBase.Tables.Add(New rptConstructionPhaseDataTable(ds.Tables("rptConstructionPhase")))
            End If
            If (Not (ds.Tables("rptOffRoadEquipment")) Is Nothing) Then
                MyBase.Tables.Add(New rptOffRoadEquipmentDataTable(ds.Tables("rptOffRoadEquipment")))
            End If
            If (Not (ds.Tables("rptTripsAndVMT")) Is Nothing) Then
                MyBase.Tables.Add(New rptTripsAndVMTDataTable(ds.Tables("rptTripsAndVMT")))
            End If
            If (Not (ds.Tables("rptDemolition")) Is Nothing) Then
                MyBase.Tables.Add(New rptDemolitionDataTable(ds.Tables("rptDemolition")))
            End If
            If (Not (ds.Tables("tblVehicleEF")) Is Nothing) Then
                MyBase.Tables.Add(New tblVehicleEFDataTable(ds.Tables("tblVehicleEF")))
            End If
            If (Not (ds.Tables("tblOperationalOffRoadEquipment")) Is Nothing) Then
                MyBase.Tables.Add(New tblOperationalOffRoadEquipmentDataTable(ds.Tables("tblOperationalOffRoadEquipment")))
            End If
            If (Not (ds.Tables("tblConstEquipMitigation")) Is Nothing) Then
                MyBase.Tables.Add(New tblConstEquipMitigationDataTable(ds.Tables("tblConstEquipMitigation")))
            End If
            If (Not (ds.Tables("tblAreaMitigation")) Is Nothing) Then
                MyBase.Tables.Add(New tblAreaMitigationDataTable(ds.Tables("tblAreaMitigation")))
            End If
            If (Not (ds.Tables("tblApplianceMitigation")) Is Nothing) Then
                MyBase.Tables.Add(New tblApplianceMitigationDataTable(ds.Tables("tblApplianceMitigation")))
            End If
            If (Not (ds.Tables("tblWaterMitigation")) Is Nothing) Then
                MyBase.Tables.Add(New tblWaterMitigationDataTable(ds.Tables("tblWaterMitigation")))
            End If
            If (Not (ds.Tables("tblLandUseMitigation")) Is Nothing) Then
                MyBase.Tables.Add(New tblLandUseMitigationDataTable(ds.Tables("tblLandUseMitigation")))
            End If
            If (Not (ds.Tables("tblCommuteMitigation")) Is Nothing) Then
                MyBase.Tables.Add(New tblCommuteMitigationDataTable(ds.Tables("tblCommuteMitigation")))
            End If
            If (Not (ds.Tables("tblConstDustMitigation")) Is Nothing) Then
                MyBase.Tables.Add(New tblConstDustMitigationDataTable(ds.Tables("tblConstDustMitigation")))
            End If
            If (Not (ds.Tables("tblEnergyMitigation")) Is Nothing) Then
                MyBase.Tables.Add(New tblEnergyMitigationDataTable(ds.Tables("tblEnergyMitigation")))
            End If
            If (Not (ds.Tables("tblWasteMitigation")) Is Nothing) Then
                MyBase.Tables.Add(New tblWasteMitigationDataTable(ds.Tables("tblWasteMitigation")))
            End If
            If (Not (ds.Tables("rptFugitiveDustMitigation")) Is Nothing) Then
                MyBase.Tables.Add(New rptFugitiveDustMitigationDataTable(ds.Tables("rptFugitiveDustMitigation")))
            End If
            If (Not (ds.Tables("tblDefaultValues")) Is Nothing) Then
                MyBase.Tables.Add(New tblDefaultValuesDataTable(ds.Tables("tblDefaultValues")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rptComments() As rptCommentsDataTable
        Get
            Return Me.tablerptComments
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rptLandUse() As rptLandUseDataTable
        Get
            Return Me.tablerptLandUse
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rptReportMain() As rptReportMainDataTable
        Get
            Return Me.tablerptReportMain
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rptTripSummary() As rptTripSummaryDataTable
        Get
            Return Me.tablerptTripSummary
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rptTripType() As rptTripTypeDataTable
        Get
            Return Me.tablerptTripType
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rptReportGenericEmissions() As rptReportGenericEmissionsDataTable
        Get
            Return Me.tablerptReportGenericEmissions
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rptConstructionPhase() As rptConstructionPhaseDataTable
        Get
            Return Me.tablerptConstructionPhase
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rptOffRoadEquipment() As rptOffRoadEquipmentDataTable
        Get
            Return Me.tablerptOffRoadEquipment
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rptTripsAndVMT() As rptTripsAndVMTDataTable
        Get
            Return Me.tablerptTripsAndVMT
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rptDemolition() As rptDemolitionDataTable
        Get
            Return Me.tablerptDemolition
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblVehicleEF() As tblVehicleEFDataTable
        Get
            Return Me.tabletblVehicleEF
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblOperationalOffRoadEquipment() As tblOperationalOffRoadEquipmentDataTable
        Get
            Return Me.tabletblOperationalOffRoadEquipment
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblConstEquipMitigation() As tblConstEquipMitigationDataTable
        Get
            Return Me.tabletblConstEquipMitigation
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblAreaMitigation() As tblAreaMitigationDataTable
        Get
            Return Me.tabletblAreaMitigation
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblApplianceMitigation() As tblApplianceMitigationDataTable
        Get
            Return Me.tabletblApplianceMitigation
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblWaterMitigation() As tblWaterMitigationDataTable
        Get
            Return Me.tabletblWaterMitigation
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblLandUseMitigation() As tblLandUseMitigationDataTable
        Get
            Return Me.tabletblLandUseMitigation
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblCommuteMitigation() As tblCommuteMitigationDataTable
        Get
            Return Me.tabletblCommuteMitigation
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblConstDustMitigation() As tblConstDustMitigationDataTable
        Get
            Return Me.tabletblConstDustMitigation
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblEnergyMitigation() As tblEnergyMitigationDataTable
        Get
            Return Me.tabletblEnergyMitigation
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblWasteMitigation() As tblWasteMitigationDataTable
        Get
            Return Me.tabletblWasteMitigation
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property rptFugitiveDustMitigation() As rptFugitiveDustMitigationDataTable
        Get
            Return Me.tablerptFugitiveDustMitigation
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tblDefaultValues() As tblDefaultValuesDataTable
        Get
            Return Me.tabletblDefaultValues
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CalEEModDataSet = CType(MyBase.Clone, CalEEModDataSet)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

End Class
