Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablerptComments = CType(MyBase.Tables("rptComments"),rptCommentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptComments) Is Nothing) Then
                Me.tablerptComments.InitVars
            End If
        End If
        Me.tablerptLandUse = CType(MyBase.Tables("rptLandUse"),rptLandUseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptLandUse) Is Nothing) Then
                Me.tablerptLandUse.InitVars
            End If
        End If
        Me.tablerptReportMain = CType(MyBase.Tables("rptReportMain"),rptReportMainDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptReportMain) Is Nothing) Then
                Me.tablerptReportMain.InitVars
            End If
        End If
        Me.tablerptTripSummary = CType(MyBase.Tables("rptTripSummary"),rptTripSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptTripSummary) Is Nothing) Then
                Me.tablerptTripSummary.InitVars
            End If
        End If
        Me.tablerptTripType = CType(MyBase.Tables("rptTripType"),rptTripTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptTripType) Is Nothing) Then
                Me.tablerptTripType.InitVars
            End If
        End If
        Me.tablerptReportGenericEmissions = CType(MyBase.Tables("rptReportGenericEmissions"),rptReportGenericEmissionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptReportGenericEmissions) Is Nothing) Then
                Me.tablerptReportGenericEmissions.InitVars
            End If
        End If
        Me.tablerptConstructionPhase = CType(MyBase.Tables("rptConstructionPhase"),rptConstructionPhaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptConstructionPhase) Is Nothing) Then
                Me.tablerptConstructionPhase.InitVars
            End If
        End If
        Me.tablerptOffRoadEquipment = CType(MyBase.Tables("rptOffRoadEquipment"),rptOffRoadEquipmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptOffRoadEquipment) Is Nothing) Then
                Me.tablerptOffRoadEquipment.InitVars
            End If
        End If
        Me.tablerptTripsAndVMT = CType(MyBase.Tables("rptTripsAndVMT"),rptTripsAndVMTDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptTripsAndVMT) Is Nothing) Then
                Me.tablerptTripsAndVMT.InitVars
            End If
        End If
        Me.tablerptDemolition = CType(MyBase.Tables("rptDemolition"),rptDemolitionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptDemolition) Is Nothing) Then
                Me.tablerptDemolition.InitVars
            End If
        End If
        Me.tabletblVehicleEF = CType(MyBase.Tables("tblVehicleEF"),tblVehicleEFDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVehicleEF) Is Nothing) Then
                Me.tabletblVehicleEF.InitVars
            End If
        End If
        Me.tabletblOperationalOffRoadEquipment = CType(MyBase.Tables("tblOperationalOffRoadEquipment"),tblOperationalOffRoadEquipmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblOperationalOffRoadEquipment) Is Nothing) Then
                Me.tabletblOperationalOffRoadEquipment.InitVars
            End If
        End If
        Me.tabletblConstEquipMitigation = CType(MyBase.Tables("tblConstEquipMitigation"),tblConstEquipMitigationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblConstEquipMitigation) Is Nothing) Then
                Me.tabletblConstEquipMitigation.InitVars
            End If
        End If
        Me.tabletblAreaMitigation = CType(MyBase.Tables("tblAreaMitigation"),tblAreaMitigationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAreaMitigation) Is Nothing) Then
                Me.tabletblAreaMitigation.InitVars
            End If
        End If
        Me.tabletblApplianceMitigation = CType(MyBase.Tables("tblApplianceMitigation"),tblApplianceMitigationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblApplianceMitigation) Is Nothing) Then
                Me.tabletblApplianceMitigation.InitVars
            End If
        End If
        Me.tabletblWaterMitigation = CType(MyBase.Tables("tblWaterMitigation"),tblWaterMitigationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWaterMitigation) Is Nothing) Then
                Me.tabletblWaterMitigation.InitVars
            End If
        End If
        Me.tabletblLandUseMitigation = CType(MyBase.Tables("tblLandUseMitigation"),tblLandUseMitigationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLandUseMitigation) Is Nothing) Then
                Me.tabletblLandUseMitigation.InitVars
            End If
        End If
        Me.tabletblCommuteMitigation = CType(MyBase.Tables("tblCommuteMitigation"),tblCommuteMitigationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCommuteMitigation) Is Nothing) Then
                Me.tabletblCommuteMitigation.InitVars
            End If
        End If
        Me.tabletblConstDustMitigation = CType(MyBase.Tables("tblConstDustMitigation"),tblConstDustMitigationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblConstDustMitigation) Is Nothing) Then
                Me.tabletblConstDustMitigation.InitVars
            End If
        End If
        Me.tabletblEnergyMitigation = CType(MyBase.Tables("tblEnergyMitigation"),tblEnergyMitigationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEnergyMitigation) Is Nothing) Then
                Me.tabletblEnergyMitigation.InitVars
            End If
        End If
        Me.tabletblWasteMitigation = CType(MyBase.Tables("tblWasteMitigation"),tblWasteMitigationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWasteMitigation) Is Nothing) Then
                Me.tabletblWasteMitigation.InitVars
            End If
        End If
        Me.tablerptFugitiveDustMitigation = CType(MyBase.Tables("rptFugitiveDustMitigation"),rptFugitiveDustMitigationDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptFugitiveDustMitigation) Is Nothing) Then
                Me.tablerptFugitiveDustMitigation.InitVars
            End If
        End If
        Me.tabletblDefaultValues = CType(MyBase.Tables("tblDefaultValues"),tblDefaultValuesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDefaultValues) Is Nothing) Then
                Me.tabletblDefaultValues.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CalEEModDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CalEEModDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablerptComments = New rptCommentsDataTable()
        MyBase.Tables.Add(Me.tablerptComments)
        Me.tablerptLandUse = New rptLandUseDataTable()
        MyBase.Tables.Add(Me.tablerptLandUse)
        Me.tablerptReportMain = New rptReportMainDataTable()
        MyBase.Tables.Add(Me.tablerptReportMain)
        Me.tablerptTripSummary = New rptTripSummaryDataTable()
        MyBase.Tables.Add(Me.tablerptTripSummary)
        Me.tablerptTripType = New rptTripTypeDataTable()
        MyBase.Tables.Add(Me.tablerptTripType)
        Me.tablerptReportGenericEmissions = New rptReportGenericEmissionsDataTable()
        MyBase.Tables.Add(Me.tablerptReportGenericEmissions)
        Me.tablerptConstructionPhase = New rptConstructionPhaseDataTable()
        MyBase.Tables.Add(Me.tablerptConstructionPhase)
        Me.tablerptOffRoadEquipment = New rptOffRoadEquipmentDataTable()
        MyBase.Tables.Add(Me.tablerptOffRoadEquipment)
        Me.tablerptTripsAndVMT = New rptTripsAndVMTDataTable()
        MyBase.Tables.Add(Me.tablerptTripsAndVMT)
        Me.tablerptDemolition = New rptDemolitionDataTable()
        MyBase.Tables.Add(Me.tablerptDemolition)
        Me.tabletblVehicleEF = New tblVehicleEFDataTable()
        MyBase.Tables.Add(Me.tabletblVehicleEF)
        Me.tabletblOperationalOffRoadEquipment = New tblOperationalOffRoadEquipmentDataTable()
        MyBase.Tables.Add(Me.tabletblOperationalOffRoadEquipment)
        Me.tabletblConstEquipMitigation = New tblConstEquipMitigationDataTable()
        MyBase.Tables.Add(Me.tabletblConstEquipMitigation)
        Me.tabletblAreaMitigation = New tblAreaMitigationDataTable()
        MyBase.Tables.Add(Me.tabletblAreaMitigation)
        Me.tabletblApplianceMitigation = New tblApplianceMitigationDataTable()
        MyBase.Tables.Add(Me.tabletblApplianceMitigation)
        Me.tabletblWaterMitigation = New tblWaterMitigationDataTable()
        MyBase.Tables.Add(Me.tabletblWaterMitigation)
        Me.tabletblLandUseMitigation = New tblLandUseMitigationDataTable()
        MyBase.Tables.Add(Me.tabletblLandUseMitigation)
        Me.tabletblCommuteMitigation = New tblCommuteMitigationDataTable()
        MyBase.Tables.Add(Me.tabletblCommuteMitigation)
        Me.tabletblConstDustMitigation = New tblConstDustMitigationDataTable()
        MyBase.Tables.Add(Me.tabletblConstDustMitigation)
        Me.tabletblEnergyMitigation = New tblEnergyMitigationDataTable()
        MyBase.Tables.Add(Me.tabletblEnergyMitigation)
        Me.tabletblWasteMitigation = New tblWasteMitigationDataTable()
        MyBase.Tables.Add(Me.tabletblWasteMitigation)
        Me.tablerptFugitiveDustMitigation = New rptFugitiveDustMitigationDataTable()
        MyBase.Tables.Add(Me.tablerptFugitiveDustMitigation)
        Me.tabletblDefaultValues = New tblDefaultValuesDataTable()
        MyBase.Tables.Add(Me.tabletblDefaultValues)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerptComments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerptLandUse() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerptReportMain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerptTripSummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerptTripType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerptReportGenericEmissions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerptConstructionPhase() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerptOffRoadEquipment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerptTripsAndVMT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerptDemolition() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblVehicleEF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblOperationalOffRoadEquipment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblConstEquipMitigation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblAreaMitigation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblApplianceMitigation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblWaterMitigation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblLandUseMitigation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCommuteMitigation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblConstDustMitigation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblEnergyMitigation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblWasteMitigation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerptFugitiveDustMitigation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblDefaultValues() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As CalEEModDataSet = New CalEEModDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub rptCommentsRowChangeEventHandler(ByVal sender As Object, ByVal e As rptCommentsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub rptLandUseRowChangeEventHandler(ByVal sender As Object, ByVal e As rptLandUseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub rptReportMainRowChangeEventHandler(ByVal sender As Object, ByVal e As rptReportMainRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub rptTripSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As rptTripSummaryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub rptTripTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As rptTripTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub rptReportGenericEmissionsRowChangeEventHandler(ByVal sender As Object, ByVal e As rptReportGenericEmissionsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub rptConstructionPhaseRowChangeEventHandler(ByVal sender As Object, ByVal e As rptConstructionPhaseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub rptOffRoadEquipmentRowChangeEventHandler(ByVal sender As Object, ByVal e As rptOffRoadEquipmentRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub rptTripsAndVMTRowChangeEventHandler(ByVal sender As Object, ByVal e As rptTripsAndVMTRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub rptDemolitionRowChangeEventHandler(ByVal sender As Object, ByVal e As rptDemolitionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblVehicleEFRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVehicleEFRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblOperationalOffRoadEquipmentRowChangeEventHandler(ByVal sender As Object, ByVal e As tblOperationalOffRoadEquipmentRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblConstEquipMitigationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblConstEquipMitigationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblAreaMitigationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblAreaMitigationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblApplianceMitigationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblApplianceMitigationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblWaterMitigationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblWaterMitigationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblLandUseMitigationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLandUseMitigationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblCommuteMitigationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCommuteMitigationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblConstDustMitigationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblConstDustMitigationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblEnergyMitigationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEnergyMitigationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblWasteMitigationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblWasteMitigationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub rptFugitiveDustMitigationRowChangeEventHandler(ByVal sender As Object, ByVal e As rptFugitiveDustMitigationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblDefaultValuesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDefaultValuesRowChangeEvent)
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class rptCommentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of rptCommentsRow)
        
        Private columnCommentInfo As Global.System.Data.DataColumn
        
        Private columnComment As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rptComments"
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
        Public ReadOnly Property CommentInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommentInfo
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rptCommentsRowChanging As rptCommentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rptCommentsRowChanged As rptCommentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rptCommentsRowDeleting As rptCommentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rptCommentsRowDeleted As rptCommentsRowChangeEventHandler
        
    End Class
    
End Class
