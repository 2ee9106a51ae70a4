Partial Public Class CalEEModDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rptTripTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptTripType As rptTripTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptTripType = CType(Me.Table,rptTripTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PB_TP() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptTripType.PB_TPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PB_TP' in table 'rptTripType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptTripType.PB_TPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLandUseTypeNull() As Boolean
            Return Me.IsNull(Me.tablerptTripType.LandUseTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLandUseTypeNull()
            Me(Me.tablerptTripType.LandUseTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHW_CW_milesNull() As Boolean
            Return Me.IsNull(Me.tablerptTripType.HW_CW_milesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHW_CW_milesNull()
            Me(Me.tablerptTripType.HW_CW_milesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHS_CC_milesNull() As Boolean
            Return Me.IsNull(Me.tablerptTripType.HS_CC_milesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHS_CC_milesNull()
            Me(Me.tablerptTripType.HS_CC_milesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHO_CNW_milesNull() As Boolean
            Return Me.IsNull(Me.tablerptTripType.HO_CNW_milesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHO_CNW_milesNull()
            Me(Me.tablerptTripType.HO_CNW_milesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHW_CW_tripNull() As Boolean
            Return Me.IsNull(Me.tablerptTripType.HW_CW_tripColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHW_CW_tripNull()
            Me(Me.tablerptTripType.HW_CW_tripColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHS_CC_tripNull() As Boolean
            Return Me.IsNull(Me.tablerptTripType.HS_CC_tripColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHS_CC_tripNull()
            Me(Me.tablerptTripType.HS_CC_tripColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHO_CNW_tripNull() As Boolean
            Return Me.IsNull(Me.tablerptTripType.HO_CNW_tripColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHO_CNW_tripNull()
            Me(Me.tablerptTripType.HO_CNW_tripColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPR_TPNull() As Boolean
            Return Me.IsNull(Me.tablerptTripType.PR_TPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPR_TPNull()
            Me(Me.tablerptTripType.PR_TPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDV_TPNull() As Boolean
            Return Me.IsNull(Me.tablerptTripType.DV_TPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDV_TPNull()
            Me(Me.tablerptTripType.DV_TPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPB_TPNull() As Boolean
            Return Me.IsNull(Me.tablerptTripType.PB_TPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPB_TPNull()
            Me(Me.tablerptTripType.PB_TPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rptReportGenericEmissionsRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptReportGenericEmissions As rptReportGenericEmissionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptReportGenericEmissions = CType(Me.Table,rptReportGenericEmissionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SectionHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.SectionHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SectionHeader' in table 'rptReportGenericEmissions' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.SectionHeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.RowDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowDescription' in table 'rptReportGenericEmissions' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.RowDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescriptionColumnHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.DescriptionColumnHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescriptionColumnHeader' in table 'rptReportGenericEmissions"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.DescriptionColumnHeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescriptionColumnSubHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.DescriptionColumnSubHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescriptionColumnSubHeader' in table 'rptReportGenericEmissio"& _ 
                            "ns' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.DescriptionColumnSubHeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowUsage() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.RowUsageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowUsage' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.RowUsageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UsageColumnHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.UsageColumnHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsageColumnHeader' in table 'rptReportGenericEmissions' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.UsageColumnHeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ColumnVisibility() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.ColumnVisibilityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColumnVisibility' in table 'rptReportGenericEmissions' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.ColumnVisibilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FilteringInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.FilteringInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilteringInfo' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.FilteringInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnitsReg() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.UnitsRegColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsReg' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.UnitsRegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnitsGHG() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.UnitsGHGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsGHG' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.UnitsGHGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnitsUsage() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.UnitsUsageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsUsage' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.UnitsUsageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM10_FUG() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.PM10_FUGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM10_FUG' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.PM10_FUGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM10_EX() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.PM10_EXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM10_EX' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.PM10_EXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM10() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.PM10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM10' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.PM10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM25_FUG() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.PM25_FUGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM25_FUG' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.PM25_FUGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM25_EX() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.PM25_EXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM25_EX' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.PM25_EXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PM2_5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.PM2_5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PM2_5' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.PM2_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SO2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.SO2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SO2' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.SO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOX() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.NOXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOX' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.NOXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PB() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.PBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PB' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.PBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROG() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.ROGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROG' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.ROGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOG() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.TOGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOG' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.TOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO2_BIO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.CO2_BIOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO2_BIO' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.CO2_BIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO2_NBIO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.CO2_NBIOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO2_NBIO' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.CO2_NBIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.COColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.COColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.CO2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO2' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.CO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CH4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablerptReportGenericEmissions.CH4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CH4' in table 'rptReportGenericEmissions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptReportGenericEmissions.CH4Column) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class rptConstructionPhaseRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptConstructionPhase As rptConstructionPhaseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptConstructionPhase = CType(Me.Table,rptConstructionPhaseDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class rptOffRoadEquipmentRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptOffRoadEquipment As rptOffRoadEquipmentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptOffRoadEquipment = CType(Me.Table,rptOffRoadEquipmentDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class rptTripsAndVMTRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptTripsAndVMT As rptTripsAndVMTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptTripsAndVMT = CType(Me.Table,rptTripsAndVMTDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class rptDemolitionRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptDemolition As rptDemolitionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptDemolition = CType(Me.Table,rptDemolitionDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblVehicleEFRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblVehicleEF As tblVehicleEFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVehicleEF = CType(Me.Table,tblVehicleEFDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblOperationalOffRoadEquipmentRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblOperationalOffRoadEquipment As tblOperationalOffRoadEquipmentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblOperationalOffRoadEquipment = CType(Me.Table,tblOperationalOffRoadEquipmentDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblConstEquipMitigationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblConstEquipMitigation As tblConstEquipMitigationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblConstEquipMitigation = CType(Me.Table,tblConstEquipMitigationDataTable)
        End Sub
    End Class
    
End Class
