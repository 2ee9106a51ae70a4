Option Strict Off
Option Explicit On

Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCommuteMitigationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCommuteMitigationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WorkplaceParkingChargeCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkplaceParkingChargeCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WorkplaceParkingChargePercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkplaceParkingChargePercentReduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EncourageTelecommutingCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEncourageTelecommutingCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EncourageTelecommutingPercentEmployee9_80Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEncourageTelecommutingPercentEmployee9_80
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EncourageTelecommutingPercentEmployee4_40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEncourageTelecommutingPercentEmployee4_40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EncourageTelecommutingPercentEmployee1_5daysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEncourageTelecommutingPercentEmployee1_5days
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EncourageTelecommutingPercentEmployee9_80PRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEncourageTelecommutingPercentEmployee9_80PR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EncourageTelecommutingPercentEmployee4_40PRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEncourageTelecommutingPercentEmployee4_40PR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EncourageTelecommutingPercentEmployee1_5daysPRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEncourageTelecommutingPercentEmployee1_5daysPR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MarketCommuteTripReductionOptionCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketCommuteTripReductionOptionCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MarketCommuteTripReductionOptionPercentEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketCommuteTripReductionOptionPercentEmployee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeVanpoolCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeVanpoolCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeVanpoolPercentEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeVanpoolPercentEmployee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeVanpoolPercentModeShareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeVanpoolPercentModeShare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProvideRideSharingProgramCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvideRideSharingProgramCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProvideRideSharingProgramPercentEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvideRideSharingProgramPercentEmployee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProvideRideSharingProgramPercentReductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvideRideSharingProgramPercentReduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementSchoolBusProgramCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementSchoolBusProgramCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplementSchoolBusProgramPercentFamilyUsingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplementSchoolBusProgramPercentFamilyUsing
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCommuteMitigationRow
            Get
                Return CType(Me.Rows(index),tblCommuteMitigationRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblCommuteMitigationRow(ByVal row As tblCommuteMitigationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblCommuteMitigationRow( _
                    ByVal CommuteProjectSetting As String,  _
                    ByVal ImplementTripReductionProgramCheck As Boolean,  _
                    ByVal ImplementTripReductionProgramPercentEmployee As Double,  _
                    ByVal ImplementTripReductionProgramType As String,  _
                    ByVal ImplementTripReductionProgramPercentReduction As Double,  _
                    ByVal TransitSubsidyCheck As Boolean,  _
                    ByVal TransitSubsidyPercentEmployee As Double,  _
                    ByVal TransitSubsidyDailySubsidyAmount As String,  _
                    ByVal TransitSubsidyDailySubsidyPercentReduction As Double,  _
                    ByVal ImplementEmployeeParkingCashOutCheck As Boolean,  _
                    ByVal ImplementEmployeeParkingCashOutPercentEmployee As Double,  _
                    ByVal ImplementEmployeeParkingCashOutPercentReduction As Double,  _
                    ByVal WorkplaceParkingChargeCheck As Boolean,  _
                    ByVal WorkplaceParkingChargePercentEmployee As Double,  _
                    ByVal WorkplaceParkingChargeCost As String,  _
                    ByVal WorkplaceParkingChargePercentReduction As Double,  _
                    ByVal EncourageTelecommutingCheck As Boolean,  _
                    ByVal EncourageTelecommutingPercentEmployee9_80 As String,  _
                    ByVal EncourageTelecommutingPercentEmployee4_40 As String,  _
                    ByVal EncourageTelecommutingPercentEmployee1_5days As String,  _
                    ByVal EncourageTelecommutingPercentEmployee9_80PR As Double,  _
                    ByVal EncourageTelecommutingPercentEmployee4_40PR As Double,  _
                    ByVal EncourageTelecommutingPercentEmployee1_5daysPR As Double,  _
                    ByVal MarketCommuteTripReductionOptionCheck As Boolean,  _
                    ByVal MarketCommuteTripReductionOptionPercentEmployee As Double,  _
                    ByVal EmployeeVanpoolCheck As Boolean,  _
                    ByVal EmployeeVanpoolPercentEmployee As Double,  _
                    ByVal EmployeeVanpoolPercentModeShare As Double,  _
                    ByVal ProvideRideSharingProgramCheck As Boolean,  _
                    ByVal ProvideRideSharingProgramPercentEmployee As Double,  _
                    ByVal ProvideRideSharingProgramPercentReduction As Double,  _
                    ByVal ImplementSchoolBusProgramCheck As Boolean,  _
                    ByVal ImplementSchoolBusProgramPercentFamilyUsing As Double) As tblCommuteMitigationRow
            Dim rowtblCommuteMitigationRow As tblCommuteMitigationRow = CType(Me.NewRow,tblCommuteMitigationRow)
            Dim columnValuesArray() As Object = New Object() {CommuteProjectSetting, ImplementTripReductionProgramCheck, ImplementTripReductionProgramPercentEmployee, ImplementTripReductionProgramType, ImplementTripReductionProgramPercentReduction, TransitSubsidyCheck, TransitSubsidyPercentEmployee, TransitSubsidyDailySubsidyAmount, TransitSubsidyDailySubsidyPercentReduction, ImplementEmployeeParkingCashOutCheck, ImplementEmployeeParkingCashOutPercentEmployee, ImplementEmployeeParkingCashOutPercentReduction, WorkplaceParkingChargeCheck, WorkplaceParkingChargePercentEmployee, WorkplaceParkingChargeCost, WorkplaceParkingChargePercentReduction, EncourageTelecommutingCheck, EncourageTelecommutingPercentEmployee9_80, EncourageTelecommutingPercentEmployee4_40, EncourageTelecommutingPercentEmployee1_5days, EncourageTelecommutingPercentEmployee9_80PR, EncourageTelecommutingPercentEmployee4_40PR, EncourageTelecommutingPercentEmployee1_5daysPR, MarketCommuteTripReductionOptionCheck, MarketCommuteTripReductionOptionPercentEmployee, EmployeeVanpoolCheck, EmployeeVanpoolPercentEmployee, EmployeeVanpoolPercentModeShare, ProvideRideSharingProgramCheck, ProvideRideSharingProgramPercentEmployee, ProvideRideSharingProgramPercentReduction, ImplementSchoolBusProgramCheck, ImplementSchoolBusProgramPercentFamilyUsing}
            rowtblCommuteMitigationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblCommuteMitigationRow)
            Return rowtblCommuteMitigationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblCommuteMitigationDataTable = CType(MyBase.Clone,tblCommuteMitigationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblCommuteMitigationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCommuteProjectSetting = MyBase.Columns("CommuteProjectSetting")
            Me.columnImplementTripReductionProgramCheck = MyBase.Columns("ImplementTripReductionProgramCheck")
            Me.columnImplementTripReductionProgramPercentEmployee = MyBase.Columns("ImplementTripReductionProgramPercentEmployee")
            Me.columnImplementTripReductionProgramType = MyBase.Columns("ImplementTripReductionProgramType")
            Me.columnImplementTripReductionProgramPercentReduction = MyBase.Columns("ImplementTripReductionProgramPercentReduction")
            Me.columnTransitSubsidyCheck = MyBase.Columns("TransitSubsidyCheck")
            Me.columnTransitSubsidyPercentEmployee = MyBase.Columns("TransitSubsidyPercentEmployee")
            Me.columnTransitSubsidyDailySubsidyAmount = MyBase.Columns("TransitSubsidyDailySubsidyAmount")
            Me.columnTransitSubsidyDailySubsidyPercentReduction = MyBase.Columns("TransitSubsidyDailySubsidyPercentReduction")
            Me.columnImplementEmployeeParkingCashOutCheck = MyBase.Columns("ImplementEmployeeParkingCashOutCheck")
            Me.columnImplementEmployeeParkingCashOutPercentEmployee = MyBase.Columns("ImplementEmployeeParkingCashOutPercentEmployee")
            Me.columnImplementEmployeeParkingCashOutPercentReduction = MyBase.Columns("ImplementEmployeeParkingCashOutPercentReduction")
            Me.columnWorkplaceParkingChargeCheck = MyBase.Columns("WorkplaceParkingChargeCheck")
            Me.columnWorkplaceParkingChargePercentEmployee = MyBase.Columns("WorkplaceParkingChargePercentEmployee")
            Me.columnWorkplaceParkingChargeCost = MyBase.Columns("WorkplaceParkingChargeCost")
            Me.columnWorkplaceParkingChargePercentReduction = MyBase.Columns("WorkplaceParkingChargePercentReduction")
            Me.columnEncourageTelecommutingCheck = MyBase.Columns("EncourageTelecommutingCheck")
            Me.columnEncourageTelecommutingPercentEmployee9_80 = MyBase.Columns("EncourageTelecommutingPercentEmployee9_80")
            Me.columnEncourageTelecommutingPercentEmployee4_40 = MyBase.Columns("EncourageTelecommutingPercentEmployee4_40")
            Me.columnEncourageTelecommutingPercentEmployee1_5days = MyBase.Columns("EncourageTelecommutingPercentEmployee1_5days")
            Me.columnEncourageTelecommutingPercentEmployee9_80PR = MyBase.Columns("EncourageTelecommutingPercentEmployee9_80PR")
            Me.columnEncourageTelecommutingPercentEmployee4_40PR = MyBase.Columns("EncourageTelecommutingPercentEmployee4_40PR")
            Me.columnEncourageTelecommutingPercentEmployee1_5daysPR = MyBase.Columns("EncourageTelecommutingPercentEmployee1_5daysPR")
            Me.columnMarketCommuteTripReductionOptionCheck = MyBase.Columns("MarketCommuteTripReductionOptionCheck")
            Me.columnMarketCommuteTripReductionOptionPercentEmployee = MyBase.Columns("MarketCommuteTripReductionOptionPercentEmployee")
            Me.columnEmployeeVanpoolCheck = MyBase.Columns("EmployeeVanpoolCheck")
            Me.columnEmployeeVanpoolPercentEmployee = MyBase.Columns("EmployeeVanpoolPercentEmployee")
            Me.columnEmployeeVanpoolPercentModeShare = MyBase.Columns("EmployeeVanpoolPercentModeShare")
            Me.columnProvideRideSharingProgramCheck = MyBase.Columns("ProvideRideSharingProgramCheck")
            Me.columnProvideRideSharingProgramPercentEmployee = MyBase.Columns("ProvideRideSharingProgramPercentEmployee")
            Me.columnProvideRideSharingProgramPercentReduction = MyBase.Columns("ProvideRideSharingProgramPercentReduction")
            Me.columnImplementSchoolBusProgramCheck = MyBase.Columns("ImplementSchoolBusProgramCheck")
            Me.columnImplementSchoolBusProgramPercentFamilyUsing = MyBase.Columns("ImplementSchoolBusProgramPercentFamilyUsing")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCommuteProjectSetting = New Global.System.Data.DataColumn("CommuteProjectSetting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommuteProjectSetting)
            Me.columnImplementTripReductionProgramCheck = New Global.System.Data.DataColumn("ImplementTripReductionProgramCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementTripReductionProgramCheck)
            Me.columnImplementTripReductionProgramPercentEmployee = New Global.System.Data.DataColumn("ImplementTripReductionProgramPercentEmployee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementTripReductionProgramPercentEmployee)
            Me.columnImplementTripReductionProgramType = New Global.System.Data.DataColumn("ImplementTripReductionProgramType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementTripReductionProgramType)
            Me.columnImplementTripReductionProgramPercentReduction = New Global.System.Data.DataColumn("ImplementTripReductionProgramPercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementTripReductionProgramPercentReduction)
            Me.columnTransitSubsidyCheck = New Global.System.Data.DataColumn("TransitSubsidyCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransitSubsidyCheck)
            Me.columnTransitSubsidyPercentEmployee = New Global.System.Data.DataColumn("TransitSubsidyPercentEmployee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransitSubsidyPercentEmployee)
            Me.columnTransitSubsidyDailySubsidyAmount = New Global.System.Data.DataColumn("TransitSubsidyDailySubsidyAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransitSubsidyDailySubsidyAmount)
            Me.columnTransitSubsidyDailySubsidyPercentReduction = New Global.System.Data.DataColumn("TransitSubsidyDailySubsidyPercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransitSubsidyDailySubsidyPercentReduction)
            Me.columnImplementEmployeeParkingCashOutCheck = New Global.System.Data.DataColumn("ImplementEmployeeParkingCashOutCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementEmployeeParkingCashOutCheck)
            Me.columnImplementEmployeeParkingCashOutPercentEmployee = New Global.System.Data.DataColumn("ImplementEmployeeParkingCashOutPercentEmployee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementEmployeeParkingCashOutPercentEmployee)
            Me.columnImplementEmployeeParkingCashOutPercentReduction = New Global.System.Data.DataColumn("ImplementEmployeeParkingCashOutPercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementEmployeeParkingCashOutPercentReduction)
            Me.columnWorkplaceParkingChargeCheck = New Global.System.Data.DataColumn("WorkplaceParkingChargeCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkplaceParkingChargeCheck)
            Me.columnWorkplaceParkingChargePercentEmployee = New Global.System.Data.DataColumn("WorkplaceParkingChargePercentEmployee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkplaceParkingChargePercentEmployee)
            Me.columnWorkplaceParkingChargeCost = New Global.System.Data.DataColumn("WorkplaceParkingChargeCost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkplaceParkingChargeCost)
            Me.columnWorkplaceParkingChargePercentReduction = New Global.System.Data.DataColumn("WorkplaceParkingChargePercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkplaceParkingChargePercentReduction)
            Me.columnEncourageTelecommutingCheck = New Global.System.Data.DataColumn("EncourageTelecommutingCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncourageTelecommutingCheck)
            Me.columnEncourageTelecommutingPercentEmployee9_80 = New Global.System.Data.DataColumn("EncourageTelecommutingPercentEmployee9_80", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncourageTelecommutingPercentEmployee9_80)
            Me.columnEncourageTelecommutingPercentEmployee4_40 = New Global.System.Data.DataColumn("EncourageTelecommutingPercentEmployee4_40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncourageTelecommutingPercentEmployee4_40)
            Me.columnEncourageTelecommutingPercentEmployee1_5days = New Global.System.Data.DataColumn("EncourageTelecommutingPercentEmployee1_5days", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncourageTelecommutingPercentEmployee1_5days)
            Me.columnEncourageTelecommutingPercentEmployee9_80PR = New Global.System.Data.DataColumn("EncourageTelecommutingPercentEmployee9_80PR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncourageTelecommutingPercentEmployee9_80PR)
            Me.columnEncourageTelecommutingPercentEmployee4_40PR = New Global.System.Data.DataColumn("EncourageTelecommutingPercentEmployee4_40PR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncourageTelecommutingPercentEmployee4_40PR)
            Me.columnEncourageTelecommutingPercentEmployee1_5daysPR = New Global.System.Data.DataColumn("EncourageTelecommutingPercentEmployee1_5daysPR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncourageTelecommutingPercentEmployee1_5daysPR)
            Me.columnMarketCommuteTripReductionOptionCheck = New Global.System.Data.DataColumn("MarketCommuteTripReductionOptionCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketCommuteTripReductionOptionCheck)
            Me.columnMarketCommuteTripReductionOptionPercentEmployee = New Global.System.Data.DataColumn("MarketCommuteTripReductionOptionPercentEmployee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketCommuteTripReductionOptionPercentEmployee)
            Me.columnEmployeeVanpoolCheck = New Global.System.Data.DataColumn("EmployeeVanpoolCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeVanpoolCheck)
            Me.columnEmployeeVanpoolPercentEmployee = New Global.System.Data.DataColumn("EmployeeVanpoolPercentEmployee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeVanpoolPercentEmployee)
            Me.columnEmployeeVanpoolPercentModeShare = New Global.System.Data.DataColumn("EmployeeVanpoolPercentModeShare", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeVanpoolPercentModeShare)
            Me.columnProvideRideSharingProgramCheck = New Global.System.Data.DataColumn("ProvideRideSharingProgramCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvideRideSharingProgramCheck)
            Me.columnProvideRideSharingProgramPercentEmployee = New Global.System.Data.DataColumn("ProvideRideSharingProgramPercentEmployee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvideRideSharingProgramPercentEmployee)
            Me.columnProvideRideSharingProgramPercentReduction = New Global.System.Data.DataColumn("ProvideRideSharingProgramPercentReduction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvideRideSharingProgramPercentReduction)
            Me.columnImplementSchoolBusProgramCheck = New Global.System.Data.DataColumn("ImplementSchoolBusProgramCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementSchoolBusProgramCheck)
            Me.columnImplementSchoolBusProgramPercentFamilyUsing = New Global.System.Data.DataColumn("ImplementSchoolBusProgramPercentFamilyUsing", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplementSchoolBusProgramPercentFamilyUsing)
            Me.columnCommuteProjectSetting.MaxLength = 30
            Me.columnImplementTripReductionProgramCheck.AllowDBNull = false
            Me.columnImplementTripReductionProgramType.MaxLength = 30
            Me.columnTransitSubsidyCheck.AllowDBNull = false
            Me.columnTransitSubsidyDailySubsidyAmount.MaxLength = 30
            Me.columnImplementEmployeeParkingCashOutCheck.AllowDBNull = false
            Me.columnWorkplaceParkingChargeCheck.AllowDBNull = false
            Me.columnWorkplaceParkingChargeCost.MaxLength = 30
            Me.columnEncourageTelecommutingCheck.AllowDBNull = false
            Me.columnEncourageTelecommutingPercentEmployee9_80.MaxLength = 30
            Me.columnEncourageTelecommutingPercentEmployee4_40.MaxLength = 30
            Me.columnEncourageTelecommutingPercentEmployee1_5days.MaxLength = 30
            Me.columnMarketCommuteTripReductionOptionCheck.AllowDBNull = false
            Me.columnEmployeeVanpoolCheck.AllowDBNull = false
            Me.columnProvideRideSharingProgramCheck.AllowDBNull = false
            Me.columnImplementSchoolBusProgramCheck.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblCommuteMitigationRow() As tblCommuteMitigationRow
            Return CType(Me.NewRow,tblCommuteMitigationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCommuteMitigationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCommuteMitigationRow)
        End Function
        
    End Class
    
End Class
