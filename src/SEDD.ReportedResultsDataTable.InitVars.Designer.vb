Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportedResultsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddReportedResultsRow(ByVal row As ReportedResultsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddReportedResultsRow( _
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
                    ByVal RR_AnalysisGroupID As String,  _
                    ByVal RR_AnalyteGroupID As String,  _
                    ByVal RR_AnalyteName As String,  _
                    ByVal RR_AnalyteNameContext As String,  _
                    ByVal RR_AnalyteType As String,  _
                    ByVal RR_BiasErrorRatio As Double,  _
                    ByVal RR_CASRegistryNumber As String,  _
                    ByVal RR_ClientAnalyteID As String,  _
                    ByVal RR_ClientAnalyteName As String,  _
                    ByVal RR_ClientDetectionLimit As String,  _
                    ByVal RR_ClientDetectionLimitUnits As String,  _
                    ByVal RR_ClientQuantitationLimit As String,  _
                    ByVal RR_ClientQuantitationLimitUnits As String,  _
                    ByVal RR_Comment As String,  _
                    ByVal RR_DetectionLimit As String,  _
                    ByVal RR_DetectionLimitType As String,  _
                    ByVal RR_DetectionLimitUnits As String,  _
                    ByVal RR_DifferenceErrorRatio As Double,  _
                    ByVal RR_ExpectedResult As Double,  _
                    ByVal RR_ExpectedResultUncertainty As Double,  _
                    ByVal RR_ExpectedResultUncertaintyConfidenceLevel As Double,  _
                    ByVal RR_ExpectedResultUncertaintyDetermination As String,  _
                    ByVal RR_ExpectedResultUncertaintyIntervalType As String,  _
                    ByVal RR_ExpectedResultUncertaintyLimitHigh As Double,  _
                    ByVal RR_ExpectedResultUncertaintyLimitLow As Double,  _
                    ByVal RR_ExpectedResultUncertaintyType As String,  _
                    ByVal RR_ExpectedResultUncertaintyUnits As String,  _
                    ByVal RR_ExpectedResultUnits As String,  _
                    ByVal RR_LabAnalysisID As String,  _
                    ByVal RR_LabAnalyteID As String,  _
                    ByVal RR_LabQualifiers As String,  _
                    ByVal RR_LabResultStatus As String,  _
                    ByVal RR_PeakID As String,  _
                    ByVal RR_PercentDifference As Double,  _
                    ByVal RR_PercentDifferenceLimitHigh As Double,  _
                    ByVal RR_PercentDifferenceLimitLow As Double,  _
                    ByVal RR_PercentDifferenceLimitType As String,  _
                    ByVal RR_PercentRecovery As String,  _
                    ByVal RR_PercentRecoveryLimitHigh As String,  _
                    ByVal RR_PercentRecoveryLimitLow As String,  _
                    ByVal RR_PercentRecoveryLimitType As String,  _
                    ByVal RR_PercentRecoveryType As String,  _
                    ByVal RR_QuantitationLimit As String,  _
                    ByVal RR_QuantitationLimitType As String,  _
                    ByVal RR_QuantitationLimitUnits As String,  _
                    ByVal RR_ReportingLimit As String,  _
                    ByVal RR_ReportingLimitType As String,  _
                    ByVal RR_ReportingLimitUnits As String,  _
                    ByVal RR_Result As String,  _
                    ByVal RR_ResultLimitHigh As Double,  _
                    ByVal RR_ResultLimitLow As Double,  _
                    ByVal RR_ResultLimitType As String,  _
                    ByVal RR_ResultType As String,  _
                    ByVal RR_ResultUncertainty As String,  _
                    ByVal RR_ResultUncertaintyConfidenceLevel As Double,  _
                    ByVal RR_ResultUncertaintyDetermination As String,  _
                    ByVal RR_ResultUncertaintyIntervalType As String,  _
                    ByVal RR_ResultUncertaintyLimitHigh As Double,  _
                    ByVal RR_ResultUncertaintyLimitLow As Double,  _
                    ByVal RR_ResultUncertaintyType As String,  _
                    ByVal RR_ResultUncertaintyUnits As String,  _
                    ByVal RR_ResultUnits As String,  _
                    ByVal RR_RetentionTime As String,  _
                    ByVal RR_RetentionTimeUnits As String,  _
                    ByVal RR_RPD As String,  _
                    ByVal RR_RPDLimitHigh As String,  _
                    ByVal RR_RPDLimitType As String,  _
                    ByVal RR_RPDType As String) As ReportedResultsRow
            Dim rowReportedResultsRow As ReportedResultsRow = CType(Me.NewRow,ReportedResultsRow)
            Dim columnValuesArray() As Object = New Object() {Bottles, BottleType, ClientID, ClientMethodCategory, ClientMethodCode, ClientMethodID, ClientMethodModificationDescription, ClientMethodModificationID, ClientMethodName, ClientMethodSource, ClientMethodType, ClientMethodVersion, ClientName, ClientSampleID, CollectedDate, CollectedEndDate, Comment, Composite, CoolerID, CustodyID, EquipmentBatch, Filtered, LabContract, LabContractModificationDescription, LabContractModificationID, LabID, LabMethodID, LabMethodName, LabName, LabReceiptDate, LabReportingBatch, LabSampleID, LocationID, LocationName, MatrixID, MatrixMedium, MethodBatch, MethodCategory, MethodCode, MethodID, MethodLevel, MethodModificationDescription, MethodModificationID, MethodName, MethodSource, MethodType, MethodVersion, OriginalClientSampleID, OriginalLabSampleID, PhaseAnalyzed, Preservative, ProjectID, ProjectName, QCCategory, QCLinkage, QCType, Quarantine, SamplingBatch, ShippingBatch, SiteID, SiteName, StorageBatch, RR_AnalysisGroupID, RR_AnalyteGroupID, RR_AnalyteName, RR_AnalyteNameContext, RR_AnalyteType, RR_BiasErrorRatio, RR_CASRegistryNumber, RR_ClientAnalyteID, RR_ClientAnalyteName, RR_ClientDetectionLimit, RR_ClientDetectionLimitUnits, RR_ClientQuantitationLimit, RR_ClientQuantitationLimitUnits, RR_Comment, RR_DetectionLimit, RR_DetectionLimitType, RR_DetectionLimitUnits, RR_DifferenceErrorRatio, RR_ExpectedResult, RR_ExpectedResultUncertainty, RR_ExpectedResultUncertaintyConfidenceLevel, RR_ExpectedResultUncertaintyDetermination, RR_ExpectedResultUncertaintyIntervalType, RR_ExpectedResultUncertaintyLimitHigh, RR_ExpectedResultUncertaintyLimitLow, RR_ExpectedResultUncertaintyType, RR_ExpectedResultUncertaintyUnits, RR_ExpectedResultUnits, RR_LabAnalysisID, RR_LabAnalyteID, RR_LabQualifiers, RR_LabResultStatus, RR_PeakID, RR_PercentDifference, RR_PercentDifferenceLimitHigh, RR_PercentDifferenceLimitLow, RR_PercentDifferenceLimitType, RR_PercentRecovery, RR_PercentRecoveryLimitHigh, RR_PercentRecoveryLimitLow, RR_PercentRecoveryLimitType, RR_PercentRecoveryType, RR_QuantitationLimit, RR_QuantitationLimitType, RR_QuantitationLimitUnits, RR_ReportingLimit, RR_ReportingLimitType, RR_ReportingLimitUnits, RR_Result, RR_ResultLimitHigh, RR_ResultLimitLow, RR_ResultLimitType, RR_ResultType, RR_ResultUncertainty, RR_ResultUncertaintyConfidenceLevel, RR_ResultUncertaintyDetermination, RR_ResultUncertaintyIntervalType, RR_ResultUncertaintyLimitHigh, RR_ResultUncertaintyLimitLow, RR_ResultUncertaintyType, RR_ResultUncertaintyUnits, RR_ResultUnits, RR_RetentionTime, RR_RetentionTimeUnits, RR_RPD, RR_RPDLimitHigh, RR_RPDLimitType, RR_RPDType}
            rowReportedResultsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReportedResultsRow)
            Return rowReportedResultsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReportedResultsDataTable = CType(MyBase.Clone,ReportedResultsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReportedResultsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBottles = MyBase.Columns("Bottles")
            Me.columnBottleType = MyBase.Columns("BottleType")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnClientMethodCategory = MyBase.Columns("ClientMethodCategory")
            Me.columnClientMethodCode = MyBase.Columns("ClientMethodCode")
            Me.columnClientMethodID = MyBase.Columns("ClientMethodID")
            Me.columnClientMethodModificationDescription = MyBase.Columns("ClientMethodModificationDescription")
            Me.columnClientMethodModificationID = MyBase.Columns("ClientMethodModificationID")
            Me.columnClientMethodName = MyBase.Columns("ClientMethodName")
            Me.columnClientMethodSource = MyBase.Columns("ClientMethodSource")
            Me.columnClientMethodType = MyBase.Columns("ClientMethodType")
            Me.columnClientMethodVersion = MyBase.Columns("ClientMethodVersion")
            Me.columnClientName = MyBase.Columns("ClientName")
            Me.columnClientSampleID = MyBase.Columns("ClientSampleID")
            Me.columnCollectedDate = MyBase.Columns("CollectedDate")
            Me.columnCollectedEndDate = MyBase.Columns("CollectedEndDate")
            Me.columnComment = MyBase.Columns("Comment")
            Me.columnComposite = MyBase.Columns("Composite")
            Me.columnCoolerID = MyBase.Columns("CoolerID")
            Me.columnCustodyID = MyBase.Columns("CustodyID")
            Me.columnEquipmentBatch = MyBase.Columns("EquipmentBatch")
            Me.columnFiltered = MyBase.Columns("Filtered")
            Me.columnLabContract = MyBase.Columns("LabContract")
            Me.columnLabContractModificationDescription = MyBase.Columns("LabContractModificationDescription")
            Me.columnLabContractModificationID = MyBase.Columns("LabContractModificationID")
            Me.columnLabID = MyBase.Columns("LabID")
            Me.columnLabMethodID = MyBase.Columns("LabMethodID")
            Me.columnLabMethodName = MyBase.Columns("LabMethodName")
            Me.columnLabName = MyBase.Columns("LabName")
            Me.columnLabReceiptDate = MyBase.Columns("LabReceiptDate")
            Me.columnLabReportingBatch = MyBase.Columns("LabReportingBatch")
            Me.columnLabSampleID = MyBase.Columns("LabSampleID")
            Me.columnLocationID = MyBase.Columns("LocationID")
            Me.columnLocationName = MyBase.Columns("LocationName")
            Me.columnMatrixID = MyBase.Columns("MatrixID")
            Me.columnMatrixMedium = MyBase.Columns("MatrixMedium")
            Me.columnMethodBatch = MyBase.Columns("MethodBatch")
            Me.columnMethodCategory = MyBase.Columns("MethodCategory")
            Me.columnMethodCode = MyBase.Columns("MethodCode")
            Me.columnMethodID = MyBase.Columns("MethodID")
            Me.columnMethodLevel = MyBase.Columns("MethodLevel")
            Me.columnMethodModificationDescription = MyBase.Columns("MethodModificationDescription")
            Me.columnMethodModificationID = MyBase.Columns("MethodModificationID")
            Me.columnMethodName = MyBase.Columns("MethodName")
            Me.columnMethodSource = MyBase.Columns("MethodSource")
            Me.columnMethodType = MyBase.Columns("MethodType")
            Me.columnMethodVersion = MyBase.Columns("MethodVersion")
            Me.columnOriginalClientSampleID = MyBase.Columns("OriginalClientSampleID")
            Me.columnOriginalLabSampleID = MyBase.Columns("OriginalLabSampleID")
            Me.columnPhaseAnalyzed = MyBase.Columns("PhaseAnalyzed")
            Me.columnPreservative = MyBase.Columns("Preservative")
            Me.columnProjectID = MyBase.Columns("ProjectID")
            Me.columnProjectName = MyBase.Columns("ProjectName")
            Me.columnQCCategory = MyBase.Columns("QCCategory")
            Me.columnQCLinkage = MyBase.Columns("QCLinkage")
            Me.columnQCType = MyBase.Columns("QCType")
            Me.columnQuarantine = MyBase.Columns("Quarantine")
            Me.columnSamplingBatch = MyBase.Columns("SamplingBatch")
            Me.columnShippingBatch = MyBase.Columns("ShippingBatch")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnSiteName = MyBase.Columns("SiteName")
            Me.columnStorageBatch = MyBase.Columns("StorageBatch")
            Me.columnRR_AnalysisGroupID = MyBase.Columns("RR_AnalysisGroupID")
            Me.columnRR_AnalyteGroupID = MyBase.Columns("RR_AnalyteGroupID")
            Me.columnRR_AnalyteName = MyBase.Columns("RR_AnalyteName")
            Me.columnRR_AnalyteNameContext = MyBase.Columns("RR_AnalyteNameContext")
            Me.columnRR_AnalyteType = MyBase.Columns("RR_AnalyteType")
            Me.columnRR_BiasErrorRatio = MyBase.Columns("RR_BiasErrorRatio")
            Me.columnRR_CASRegistryNumber = MyBase.Columns("RR_CASRegistryNumber")
            Me.columnRR_ClientAnalyteID = MyBase.Columns("RR_ClientAnalyteID")
            Me.columnRR_ClientAnalyteName = MyBase.Columns("RR_ClientAnalyteName")
            Me.columnRR_ClientDetectionLimit = MyBase.Columns("RR_ClientDetectionLimit")
            Me.columnRR_ClientDetectionLimitUnits = MyBase.Columns("RR_ClientDetectionLimitUnits")
            Me.columnRR_ClientQuantitationLimit = MyBase.Columns("RR_ClientQuantitationLimit")
            Me.columnRR_ClientQuantitationLimitUnits = MyBase.Columns("RR_ClientQuantitationLimitUnits")
            Me.columnRR_Comment = MyBase.Columns("RR_Comment")
            Me.columnRR_DetectionLimit = MyBase.Columns("RR_DetectionLimit")
            Me.columnRR_DetectionLimitType = MyBase.Columns("RR_DetectionLimitType")
            Me.columnRR_DetectionLimitUnits = MyBase.Columns("RR_DetectionLimitUnits")
            Me.columnRR_DifferenceErrorRatio = MyBase.Columns("RR_DifferenceErrorRatio")
            Me.columnRR_ExpectedResult = MyBase.Columns("RR_ExpectedResult")
            Me.columnRR_ExpectedResultUncertainty = MyBase.Columns("RR_ExpectedResultUncertainty")
            Me.columnRR_ExpectedResultUncertaintyConfidenceLevel = MyBase.Columns("RR_ExpectedResultUncertaintyConfidenceLevel")
            Me.columnRR_ExpectedResultUncertaintyDetermination = MyBase.Columns("RR_ExpectedResultUncertaintyDetermination")
            Me.columnRR_ExpectedResultUncertaintyIntervalType = MyBase.Columns("RR_ExpectedResultUncertaintyIntervalType")
            Me.columnRR_ExpectedResultUncertaintyLimitHigh = MyBase.Columns("RR_ExpectedResultUncertaintyLimitHigh")
            Me.columnRR_ExpectedResultUncertaintyLimitLow = MyBase.Columns("RR_ExpectedResultUncertaintyLimitLow")
            Me.columnRR_ExpectedResultUncertaintyType = MyBase.Columns("RR_ExpectedResultUncertaintyType")
            Me.columnRR_ExpectedResultUncertaintyUnits = MyBase.Columns("RR_ExpectedResultUncertaintyUnits")
            Me.columnRR_ExpectedResultUnits = MyBase.Columns("RR_ExpectedResultUnits")
            Me.columnRR_LabAnalysisID = MyBase.Columns("RR_LabAnalysisID")
            Me.columnRR_LabAnalyteID = MyBase.Columns("RR_LabAnalyteID")
            Me.columnRR_LabQualifiers = MyBase.Columns("RR_LabQualifiers")
            Me.columnRR_LabResultStatus = MyBase.Columns("RR_LabResultStatus")
            Me.columnRR_PeakID = MyBase.Columns("RR_PeakID")
            Me.columnRR_PercentDifference = MyBase.Columns("RR_PercentDifference")
            Me.columnRR_PercentDifferenceLimitHigh = MyBase.Columns("RR_PercentDifferenceLimitHigh")
            Me.columnRR_PercentDifferenceLimitLow = MyBase.Columns("RR_PercentDifferenceLimitLow")
            Me.columnRR_PercentDifferenceLimitType = MyBase.Columns("RR_PercentDifferenceLimitType")
            Me.columnRR_PercentRecovery = MyBase.Columns("RR_PercentRecovery")
            Me.columnRR_PercentRecoveryLimitHigh = MyBase.Columns("RR_PercentRecoveryLimitHigh")
            Me.columnRR_PercentRecoveryLimitLow = MyBase.Columns("RR_PercentRecoveryLimitLow")
            Me.columnRR_PercentRecoveryLimitType = MyBase.Columns("RR_PercentRecoveryLimitType")
            Me.columnRR_PercentRecoveryType = MyBase.Columns("RR_PercentRecoveryType")
            Me.columnRR_QuantitationLimit = MyBase.Columns("RR_QuantitationLimit")
            Me.columnRR_QuantitationLimitType = MyBase.Columns("RR_QuantitationLimitType")
            Me.columnRR_QuantitationLimitUnits = MyBase.Columns("RR_QuantitationLimitUnits")
            Me.columnRR_ReportingLimit = MyBase.Columns("RR_ReportingLimit")
            Me.columnRR_ReportingLimitType = MyBase.Columns("RR_ReportingLimitType")
            Me.columnRR_ReportingLimitUnits = MyBase.Columns("RR_ReportingLimitUnits")
            Me.columnRR_Result = MyBase.Columns("RR_Result")
            Me.columnRR_ResultLimitHigh = MyBase.Columns("RR_ResultLimitHigh")
            Me.columnRR_ResultLimitLow = MyBase.Columns("RR_ResultLimitLow")
            Me.columnRR_ResultLimitType = MyBase.Columns("RR_ResultLimitType")
            Me.columnRR_ResultType = MyBase.Columns("RR_ResultType")
            Me.columnRR_ResultUncertainty = MyBase.Columns("RR_ResultUncertainty")
            Me.columnRR_ResultUncertaintyConfidenceLevel = MyBase.Columns("RR_ResultUncertaintyConfidenceLevel")
            Me.columnRR_ResultUncertaintyDetermination = MyBase.Columns("RR_ResultUncertaintyDetermination")
            Me.columnRR_ResultUncertaintyIntervalType = MyBase.Columns("RR_ResultUncertaintyIntervalType")
            Me.columnRR_ResultUncertaintyLimitHigh = MyBase.Columns("RR_ResultUncertaintyLimitHigh")
            Me.columnRR_ResultUncertaintyLimitLow = MyBase.Columns("RR_ResultUncertaintyLimitLow")
            Me.columnRR_ResultUncertaintyType = MyBase.Columns("RR_ResultUncertaintyType")
            Me.columnRR_ResultUncertaintyUnits = MyBase.Columns("RR_ResultUncertaintyUnits")
            Me.columnRR_ResultUnits = MyBase.Columns("RR_ResultUnits")
            Me.columnRR_RetentionTime = MyBase.Columns("RR_RetentionTime")
            Me.columnRR_RetentionTimeUnits = MyBase.Columns("RR_RetentionTimeUnits")
            Me.columnRR_RPD = MyBase.Columns("RR_RPD")
            Me.columnRR_RPDLimitHigh = MyBase.Columns("RR_RPDLimitHigh")
            Me.columnRR_RPDLimitType = MyBase.Columns("RR_RPDLimitType")
            Me.columnRR_RPDType = MyBase.Columns("RR_RPDType")
        End Sub
        
    End Class
    
End Class
