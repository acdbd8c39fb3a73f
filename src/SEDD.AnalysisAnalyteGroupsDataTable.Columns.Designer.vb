Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisAnalyteGroupsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_TemperatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Temperature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_TemperatureUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_TemperatureUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_WavelengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Wavelength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_WavelengthUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_WavelengthUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_YieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Yield
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AG_AnalyteGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AG_AnalyteGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AG_AnalyteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AG_AnalyteName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AG_AnalyteNameContextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AG_AnalyteNameContext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AG_AnalyteTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AG_AnalyteType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AG_CASRegistryNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AG_CASRegistryNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AG_ClientAnalyteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AG_ClientAnalyteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AG_ClientAnalyteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AG_ClientAnalyteName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AG_LabAnalyteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AG_LabAnalyteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AG_LabQualifiersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AG_LabQualifiers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AG_ResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AG_Result
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AG_ResultTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AG_ResultType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AG_ResultUncertaintyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AG_ResultUncertainty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MatrixMediumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatrixMedium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodModificationDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodModificationDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodModificationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodModificationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OriginalClientSampleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalClientSampleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OriginalLabSampleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalLabSampleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhaseAnalyzedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhaseAnalyzed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PreservativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreservative
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QCCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQCCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QCLinkageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQCLinkage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QCTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQCType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QuarantineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuarantine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SamplingBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSamplingBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShippingBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShippingBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StorageBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStorageBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AliquotAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AliquotAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AliquotAmountUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AliquotAmountUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalysisBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AnalysisBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalysisBatchEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AnalysisBatchEnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalysisDurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AnalysisDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalysisDurationUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AnalysisDurationUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalysisGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AnalysisGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalysisTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AnalysisType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalystColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Analyst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalyzedAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AnalyzedAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalyzedAmountUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AnalyzedAmountUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalyzedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AnalyzedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_BackgroundCorrectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_BackgroundCorrection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_BackgroundRawDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_BackgroundRawData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_BackgroundTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_BackgroundType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_BottleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_BottleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ClientAnalysisIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ClientAnalysisID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ClientMethodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ClientMethodCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ClientMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ClientMethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ClientMethodModificationDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ClientMethodModificationDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ClientMethodModificationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ClientMethodModificationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ClientMethodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ClientMethodName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ClientMethodSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ClientMethodSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ClientMethodVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ClientMethodVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ColumnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ColumnInternalDiameterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ColumnInternalDiameter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ColumnInternalDiameterUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ColumnInternalDiameterUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ColumnLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ColumnLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ColumnLengthUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ColumnLengthUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Comment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ConfirmationAnalysisIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ConfirmationAnalysisID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CountsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Counts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CountsUncertaintyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_CountsUncertainty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CountsUncertaintyConfidenceLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_CountsUncertaintyConfidenceLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CountsUncertaintyDeterminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_CountsUncertaintyDetermination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CountsUncertaintyIntervalTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_CountsUncertaintyIntervalType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CountsUncertaintyLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_CountsUncertaintyLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CountsUncertaintyLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_CountsUncertaintyLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CountsUncertaintyTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_CountsUncertaintyType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CountsUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_CountsUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_DetectorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_DetectorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_DetectorTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_DetectorType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_DilutionFactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_DilutionFactor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_EfficiencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Efficiency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_HeatedPurgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_HeatedPurge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_InclusionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Inclusion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_InjectionVolumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_InjectionVolume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_InjectionVolumeUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_InjectionVolumeUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_InstrumentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_InstrumentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_InterelementCorrectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_InterelementCorrection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_LabAnalysisIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_LabAnalysisID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_LabFileIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_LabFileID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_LabIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_LabID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_LabMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_LabMethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_LabMethodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_LabMethodName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_LabNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_LabName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_MethodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_MethodCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_MethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_MethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_MethodModificationDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_MethodModificationDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_MethodModificationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_MethodModificationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_MethodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_MethodName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_MethodSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_MethodSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_MethodTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_MethodType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_MethodVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_MethodVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_OriginalLabAnalysisIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_OriginalLabAnalysisID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PreparationBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PreparationBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ProcedureIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ProcedureID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ProcedureNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ProcedureName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ReferenceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ReferenceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ResultBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ResultBasis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_RunBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_RunBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_SampleAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_SampleAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_SampleAmountUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_SampleAmountUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AnalysisAnalyteGroupsRow
            Get
                Return CType(Me.Rows(index),AnalysisAnalyteGroupsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAnalysisAnalyteGroupsRow(ByVal row As AnalysisAnalyteGroupsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAnalysisAnalyteGroupsRow( _
                    ByVal Bottles As String,  _
                    ByVal BottleType As String,  _
                    ByVal ClientID As String,  _
                    ByVal ClientMethodCategory As String,  _
                    ByVal ClientMethodCode As String,  _
                    ByVal ClientMethodID As String,  _
                    ByVal ClientMethodModificationDescription As String,  _
                    ByVal ClientMethodModificationID As String,  _
                    ByVal ClientMethodName As String,  _
                    ByVal ClientMethodSource As String,  _
                    ByVal ClientMethodType As String,  _
                    ByVal ClientMethodVersion As String,  _
                    ByVal ClientName As String,  _
                    ByVal ClientSampleID As String,  _
                    ByVal CollectedDate As Date,  _
                    ByVal CollectedEndDate As Date,  _
                    ByVal Comment As String,  _
                    ByVal Composite As String,  _
                    ByVal CoolerID As String,  _
                    ByVal CustodyID As String,  _
                    ByVal EquipmentBatch As String,  _
                    ByVal Filtered As String,  _
                    ByVal LabContract As String,  _
                    ByVal LabContractModificationDescription As String,  _
                    ByVal LabContractModificationID As String,  _
                    ByVal LabID As String,  _
                    ByVal LabMethodID As String,  _
                    ByVal LabMethodName As String,  _
                    ByVal LabName As String,  _
                    ByVal LabReceiptDate As Date,  _
                    ByVal LabReportingBatch As String,  _
                    ByVal LabSampleID As String,  _
                    ByVal LocationID As String,  _
                    ByVal LocationName As String,  _
                    ByVal MatrixID As String,  _
                    ByVal MatrixMedium As String,  _
                    ByVal MethodBatch As String,  _
                    ByVal MethodCategory As String,  _
                    ByVal MethodCode As String,  _
                    ByVal MethodID As String,  _
                    ByVal MethodLevel As String,  _
                    ByVal MethodModificationDescription As String,  _
                    ByVal MethodModificationID As String,  _
                    ByVal MethodName As String,  _
                    ByVal MethodSource As String,  _
                    ByVal MethodType As String,  _
                    ByVal MethodVersion As String,  _
                    ByVal OriginalClientSampleID As String,  _
                    ByVal OriginalLabSampleID As String,  _
                    ByVal PhaseAnalyzed As String,  _
                    ByVal Preservative As String,  _
                    ByVal ProjectID As String,  _
                    ByVal ProjectName As String,  _
                    ByVal QCCategory As String,  _
                    ByVal QCLinkage As String,  _
                    ByVal QCType As String,  _
                    ByVal Quarantine As String,  _
                    ByVal SamplingBatch As String,  _
                    ByVal ShippingBatch As String,  _
                    ByVal SiteID As String,  _
                    ByVal SiteName As String,  _
                    ByVal StorageBatch As String,  _
                    ByVal A_AliquotAmount As Double,  _
                    ByVal A_AliquotAmountUnits As String,  _
                    ByVal A_AnalysisBatch As String,  _
                    ByVal A_AnalysisBatchEnd As String,  _
                    ByVal A_AnalysisDuration As String,  _
                    ByVal A_AnalysisDurationUnits As String,  _
                    ByVal A_AnalysisGroupID As String,  _
                    ByVal A_AnalysisType As String,  _
                    ByVal A_Analyst As String,  _
                    ByVal A_AnalyzedAmount As String,  _
                    ByVal A_AnalyzedAmountUnits As String,  _
                    ByVal A_AnalyzedDate As Date,  _
                    ByVal A_BackgroundCorrection As String,  _
                    ByVal A_BackgroundRawData As String,  _
                    ByVal A_BackgroundType As String,  _
                    ByVal A_BottleID As String,  _
                    ByVal A_ClientAnalysisID As String,  _
                    ByVal A_ClientMethodCode As String,  _
                    ByVal A_ClientMethodID As String,  _
                    ByVal A_ClientMethodModificationDescription As String,  _
                    ByVal A_ClientMethodModificationID As String,  _
                    ByVal A_ClientMethodName As String,  _
                    ByVal A_ClientMethodSource As String,  _
                    ByVal A_ClientMethodVersion As String,  _
                    ByVal A_Column As String,  _
                    ByVal A_ColumnInternalDiameter As Decimal,  _
                    ByVal A_ColumnInternalDiameterUnits As String,  _
                    ByVal A_ColumnLength As Decimal,  _
                    ByVal A_ColumnLengthUnits As String,  _
                    ByVal A_Comment As String,  _
                    ByVal A_ConfirmationAnalysisID As String,  _
                    ByVal A_Counts As Decimal,  _
                    ByVal A_CountsUncertainty As Decimal,  _
                    ByVal A_CountsUncertaintyConfidenceLevel As Decimal,  _
                    ByVal A_CountsUncertaintyDetermination As String,  _
                    ByVal A_CountsUncertaintyIntervalType As String,  _
                    ByVal A_CountsUncertaintyLimitHigh As Double,  _
                    ByVal A_CountsUncertaintyLimitLow As Double,  _
                    ByVal A_CountsUncertaintyType As String,  _
                    ByVal A_CountsUnits As String,  _
                    ByVal A_DetectorID As String,  _
                    ByVal A_DetectorType As String,  _
                    ByVal A_DilutionFactor As Double,  _
                    ByVal A_Efficiency As Double,  _
                    ByVal A_HeatedPurge As String,  _
                    ByVal A_Inclusion As String,  _
                    ByVal A_InjectionVolume As Double,  _
                    ByVal A_InjectionVolumeUnits As String,  _
                    ByVal A_InstrumentID As String,  _
                    ByVal A_InterelementCorrection As String,  _
                    ByVal A_LabAnalysisID As String,  _
                    ByVal A_LabFileID As String,  _
                    ByVal A_LabID As String,  _
                    ByVal A_LabMethodID As String,  _
                    ByVal A_LabMethodName As String,  _
                    ByVal A_LabName As String,  _
                    ByVal A_MethodCode As String,  _
                    ByVal A_MethodID As String,  _
                    ByVal A_MethodModificationDescription As String,  _
                    ByVal A_MethodModificationID As String,  _
                    ByVal A_MethodName As String,  _
                    ByVal A_MethodSource As String,  _
                    ByVal A_MethodType As String,  _
                    ByVal A_MethodVersion As String,  _
                    ByVal A_OriginalLabAnalysisID As String,  _
                    ByVal A_PreparationBatch As String,  _
                    ByVal A_ProcedureID As String,  _
                    ByVal A_ProcedureName As String,  _
                    ByVal A_ReferenceDate As Date,  _
                    ByVal A_ResultBasis As String,  _
                    ByVal A_RunBatch As String,  _
                    ByVal A_SampleAmount As Decimal,  _
                    ByVal A_SampleAmountUnits As String,  _
                    ByVal A_Temperature As String,  _
                    ByVal A_TemperatureUnits As String,  _
                    ByVal A_Wavelength As Decimal,  _
                    ByVal A_WavelengthUnits As String,  _
                    ByVal A_Yield As Double,  _
                    ByVal A_AG_AnalyteGroupID As String,  _
                    ByVal A_AG_AnalyteName As String,  _
                    ByVal A_AG_AnalyteNameContext As String,  _
                    ByVal A_AG_AnalyteType As String,  _
                    ByVal A_AG_CASRegistryNumber As String,  _
                    ByVal A_AG_ClientAnalyteID As String,  _
                    ByVal A_AG_ClientAnalyteName As String,  _
                    ByVal A_AG_LabAnalyteID As String,  _
                    ByVal A_AG_LabQualifiers As String,  _
                    ByVal A_AG_Result As Decimal,  _
                    ByVal A_AG_ResultType As String,  _
                    ByVal A_AG_ResultUncertainty As String) As AnalysisAnalyteGroupsRow
            Dim rowAnalysisAnalyteGroupsRow As AnalysisAnalyteGroupsRow = CType(Me.NewRow,AnalysisAnalyteGroupsRow)
            Dim columnValuesArray() As Object = New Object() {Bottles, BottleType, ClientID, ClientMethodCategory, ClientMethodCode, ClientMethodID, ClientMethodModificationDescription, ClientMethodModificationID, ClientMethodName, ClientMethodSource, ClientMethodType, ClientMethodVersion, ClientName, ClientSampleID, CollectedDate, CollectedEndDate, Comment, Composite, CoolerID, CustodyID, EquipmentBatch, Filtered, LabContract, LabContractModificationDescription, LabContractModificationID, LabID, LabMethodID, LabMethodName, LabName, LabReceiptDate, LabReportingBatch, LabSampleID, LocationID, LocationName, MatrixID, MatrixMedium, MethodBatch, MethodCategory, MethodCode, MethodID, MethodLevel, MethodModificationDescription, MethodModificationID, MethodName, MethodSource, MethodType, MethodVersion, OriginalClientSampleID, OriginalLabSampleID, PhaseAnalyzed, Preservative, ProjectID, ProjectName, QCCategory, QCLinkage, QCType, Quarantine, SamplingBatch, ShippingBatch, SiteID, SiteName, StorageBatch, A_AliquotAmount, A_AliquotAmountUnits, A_AnalysisBatch, A_AnalysisBatchEnd, A_AnalysisDuration, A_AnalysisDurationUnits, A_AnalysisGroupID, A_AnalysisType, A_Analyst, A_AnalyzedAmount, A_AnalyzedAmountUnits, A_AnalyzedDate, A_BackgroundCorrection, A_BackgroundRawData, A_BackgroundType, A_BottleID, A_ClientAnalysisID, A_ClientMethodCode, A_ClientMethodID, A_ClientMethodModificationDescription, A_ClientMethodModificationID, A_ClientMethodName, A_ClientMethodSource, A_ClientMethodVersion, A_Column, A_ColumnInternalDiameter, A_ColumnInternalDiameterUnits, A_ColumnLength, A_ColumnLengthUnits, A_Comment, A_ConfirmationAnalysisID, A_Counts, A_CountsUncertainty, A_CountsUncertaintyConfidenceLevel, A_CountsUncertaintyDetermination, A_CountsUncertaintyIntervalType, A_CountsUncertaintyLimitHigh, A_CountsUncertaintyLimitLow, A_CountsUncertaintyType, A_CountsUnits, A_DetectorID, A_DetectorType, A_DilutionFactor, A_Efficiency, A_HeatedPurge, A_Inclusion, A_InjectionVolume, A_InjectionVolumeUnits, A_InstrumentID, A_InterelementCorrection, A_LabAnalysisID, A_LabFileID, A_LabID, A_LabMethodID, A_LabMethodName, A_LabName, A_MethodCode, A_MethodID, A_MethodModificationDescription, A_MethodModificationID, A_MethodName, A_MethodSource, A_MethodType, A_MethodVersion, A_OriginalLabAnalysisID, A_PreparationBatch, A_ProcedureID, A_ProcedureName, A_ReferenceDate, A_ResultBasis, A_RunBatch, A_SampleAmount, A_SampleAmountUnits, A_Temperature, A_TemperatureUnits, A_Wavelength, A_WavelengthUnits, A_Yield, A_AG_AnalyteGroupID, A_AG_AnalyteName, A_AG_AnalyteNameContext, A_AG_AnalyteType, A_AG_CASRegistryNumber, A_AG_ClientAnalyteID, A_AG_ClientAnalyteName, A_AG_LabAnalyteID, A_AG_LabQualifiers, A_AG_Result, A_AG_ResultType, A_AG_ResultUncertainty}
            rowAnalysisAnalyteGroupsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnalysisAnalyteGroupsRow)
            Return rowAnalysisAnalyteGroupsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnalysisAnalyteGroupsDataTable = CType(MyBase.Clone,AnalysisAnalyteGroupsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnalysisAnalyteGroupsDataTable()
        End Function
        
    End Class
    
End Class
