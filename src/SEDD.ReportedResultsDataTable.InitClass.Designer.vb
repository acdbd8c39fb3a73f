Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportedResultsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBottles = New Global.System.Data.DataColumn("Bottles", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBottles)
            Me.columnBottleType = New Global.System.Data.DataColumn("BottleType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBottleType)
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnClientMethodCategory = New Global.System.Data.DataColumn("ClientMethodCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientMethodCategory)
            Me.columnClientMethodCode = New Global.System.Data.DataColumn("ClientMethodCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientMethodCode)
            Me.columnClientMethodID = New Global.System.Data.DataColumn("ClientMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientMethodID)
            Me.columnClientMethodModificationDescription = New Global.System.Data.DataColumn("ClientMethodModificationDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientMethodModificationDescription)
            Me.columnClientMethodModificationID = New Global.System.Data.DataColumn("ClientMethodModificationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientMethodModificationID)
            Me.columnClientMethodName = New Global.System.Data.DataColumn("ClientMethodName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientMethodName)
            Me.columnClientMethodSource = New Global.System.Data.DataColumn("ClientMethodSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientMethodSource)
            Me.columnClientMethodType = New Global.System.Data.DataColumn("ClientMethodType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientMethodType)
            Me.columnClientMethodVersion = New Global.System.Data.DataColumn("ClientMethodVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientMethodVersion)
            Me.columnClientName = New Global.System.Data.DataColumn("ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientName)
            Me.columnClientSampleID = New Global.System.Data.DataColumn("ClientSampleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientSampleID)
            Me.columnCollectedDate = New Global.System.Data.DataColumn("CollectedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollectedDate)
            Me.columnCollectedEndDate = New Global.System.Data.DataColumn("CollectedEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollectedEndDate)
            Me.columnComment = New Global.System.Data.DataColumn("Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment)
            Me.columnComposite = New Global.System.Data.DataColumn("Composite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComposite)
            Me.columnCoolerID = New Global.System.Data.DataColumn("CoolerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoolerID)
            Me.columnCustodyID = New Global.System.Data.DataColumn("CustodyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodyID)
            Me.columnEquipmentBatch = New Global.System.Data.DataColumn("EquipmentBatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentBatch)
            Me.columnFiltered = New Global.System.Data.DataColumn("Filtered", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiltered)
            Me.columnLabContract = New Global.System.Data.DataColumn("LabContract", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabContract)
            Me.columnLabContractModificationDescription = New Global.System.Data.DataColumn("LabContractModificationDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabContractModificationDescription)
            Me.columnLabContractModificationID = New Global.System.Data.DataColumn("LabContractModificationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabContractModificationID)
            Me.columnLabID = New Global.System.Data.DataColumn("LabID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabID)
            Me.columnLabMethodID = New Global.System.Data.DataColumn("LabMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabMethodID)
            Me.columnLabMethodName = New Global.System.Data.DataColumn("LabMethodName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabMethodName)
            Me.columnLabName = New Global.System.Data.DataColumn("LabName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabName)
            Me.columnLabReceiptDate = New Global.System.Data.DataColumn("LabReceiptDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabReceiptDate)
            Me.columnLabReportingBatch = New Global.System.Data.DataColumn("LabReportingBatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabReportingBatch)
            Me.columnLabSampleID = New Global.System.Data.DataColumn("LabSampleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabSampleID)
            Me.columnLocationID = New Global.System.Data.DataColumn("LocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationID)
            Me.columnLocationName = New Global.System.Data.DataColumn("LocationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationName)
            Me.columnMatrixID = New Global.System.Data.DataColumn("MatrixID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixID)
            Me.columnMatrixMedium = New Global.System.Data.DataColumn("MatrixMedium", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixMedium)
            Me.columnMethodBatch = New Global.System.Data.DataColumn("MethodBatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodBatch)
            Me.columnMethodCategory = New Global.System.Data.DataColumn("MethodCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodCategory)
            Me.columnMethodCode = New Global.System.Data.DataColumn("MethodCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodCode)
            Me.columnMethodID = New Global.System.Data.DataColumn("MethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodID)
            Me.columnMethodLevel = New Global.System.Data.DataColumn("MethodLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodLevel)
            Me.columnMethodModificationDescription = New Global.System.Data.DataColumn("MethodModificationDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodModificationDescription)
            Me.columnMethodModificationID = New Global.System.Data.DataColumn("MethodModificationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodModificationID)
            Me.columnMethodName = New Global.System.Data.DataColumn("MethodName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodName)
            Me.columnMethodSource = New Global.System.Data.DataColumn("MethodSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodSource)
            Me.columnMethodType = New Global.System.Data.DataColumn("MethodType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodType)
            Me.columnMethodVersion = New Global.System.Data.DataColumn("MethodVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodVersion)
            Me.columnOriginalClientSampleID = New Global.System.Data.DataColumn("OriginalClientSampleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalClientSampleID)
            Me.columnOriginalLabSampleID = New Global.System.Data.DataColumn("OriginalLabSampleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalLabSampleID)
            Me.columnPhaseAnalyzed = New Global.System.Data.DataColumn("PhaseAnalyzed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhaseAnalyzed)
            Me.columnPreservative = New Global.System.Data.DataColumn("Preservative", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreservative)
            Me.columnProjectID = New Global.System.Data.DataColumn("ProjectID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectID)
            Me.columnProjectName = New Global.System.Data.DataColumn("ProjectName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectName)
            Me.columnQCCategory = New Global.System.Data.DataColumn("QCCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQCCategory)
            Me.columnQCLinkage = New Global.System.Data.DataColumn("QCLinkage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQCLinkage)
            Me.columnQCType = New Global.System.Data.DataColumn("QCType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQCType)
            Me.columnQuarantine = New Global.System.Data.DataColumn("Quarantine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuarantine)
            Me.columnSamplingBatch = New Global.System.Data.DataColumn("SamplingBatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSamplingBatch)
            Me.columnShippingBatch = New Global.System.Data.DataColumn("ShippingBatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingBatch)
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnSiteName = New Global.System.Data.DataColumn("SiteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteName)
            Me.columnStorageBatch = New Global.System.Data.DataColumn("StorageBatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStorageBatch)
            Me.columnRR_AnalysisGroupID = New Global.System.Data.DataColumn("RR_AnalysisGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_AnalysisGroupID)
            Me.columnRR_AnalyteGroupID = New Global.System.Data.DataColumn("RR_AnalyteGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_AnalyteGroupID)
            Me.columnRR_AnalyteName = New Global.System.Data.DataColumn("RR_AnalyteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_AnalyteName)
            Me.columnRR_AnalyteNameContext = New Global.System.Data.DataColumn("RR_AnalyteNameContext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_AnalyteNameContext)
            Me.columnRR_AnalyteType = New Global.System.Data.DataColumn("RR_AnalyteType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_AnalyteType)
            Me.columnRR_BiasErrorRatio = New Global.System.Data.DataColumn("RR_BiasErrorRatio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_BiasErrorRatio)
            Me.columnRR_CASRegistryNumber = New Global.System.Data.DataColumn("RR_CASRegistryNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_CASRegistryNumber)
            Me.columnRR_ClientAnalyteID = New Global.System.Data.DataColumn("RR_ClientAnalyteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ClientAnalyteID)
            Me.columnRR_ClientAnalyteName = New Global.System.Data.DataColumn("RR_ClientAnalyteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ClientAnalyteName)
            Me.columnRR_ClientDetectionLimit = New Global.System.Data.DataColumn("RR_ClientDetectionLimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ClientDetectionLimit)
            Me.columnRR_ClientDetectionLimitUnits = New Global.System.Data.DataColumn("RR_ClientDetectionLimitUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ClientDetectionLimitUnits)
            Me.columnRR_ClientQuantitationLimit = New Global.System.Data.DataColumn("RR_ClientQuantitationLimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ClientQuantitationLimit)
            Me.columnRR_ClientQuantitationLimitUnits = New Global.System.Data.DataColumn("RR_ClientQuantitationLimitUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ClientQuantitationLimitUnits)
            Me.columnRR_Comment = New Global.System.Data.DataColumn("RR_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_Comment)
            Me.columnRR_DetectionLimit = New Global.System.Data.DataColumn("RR_DetectionLimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_DetectionLimit)
            Me.columnRR_DetectionLimitType = New Global.System.Data.DataColumn("RR_DetectionLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_DetectionLimitType)
            Me.columnRR_DetectionLimitUnits = New Global.System.Data.DataColumn("RR_DetectionLimitUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_DetectionLimitUnits)
            Me.columnRR_DifferenceErrorRatio = New Global.System.Data.DataColumn("RR_DifferenceErrorRatio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_DifferenceErrorRatio)
            Me.columnRR_ExpectedResult = New Global.System.Data.DataColumn("RR_ExpectedResult", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ExpectedResult)
            Me.columnRR_ExpectedResultUncertainty = New Global.System.Data.DataColumn("RR_ExpectedResultUncertainty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ExpectedResultUncertainty)
            Me.columnRR_ExpectedResultUncertaintyConfidenceLevel = New Global.System.Data.DataColumn("RR_ExpectedResultUncertaintyConfidenceLevel", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ExpectedResultUncertaintyConfidenceLevel)
            Me.columnRR_ExpectedResultUncertaintyDetermination = New Global.System.Data.DataColumn("RR_ExpectedResultUncertaintyDetermination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ExpectedResultUncertaintyDetermination)
            Me.columnRR_ExpectedResultUncertaintyIntervalType = New Global.System.Data.DataColumn("RR_ExpectedResultUncertaintyIntervalType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ExpectedResultUncertaintyIntervalType)
            Me.columnRR_ExpectedResultUncertaintyLimitHigh = New Global.System.Data.DataColumn("RR_ExpectedResultUncertaintyLimitHigh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ExpectedResultUncertaintyLimitHigh)
            Me.columnRR_ExpectedResultUncertaintyLimitLow = New Global.System.Data.DataColumn("RR_ExpectedResultUncertaintyLimitLow", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ExpectedResultUncertaintyLimitLow)
            Me.columnRR_ExpectedResultUncertaintyType = New Global.System.Data.DataColumn("RR_ExpectedResultUncertaintyType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ExpectedResultUncertaintyType)
            Me.columnRR_ExpectedResultUncertaintyUnits = New Global.System.Data.DataColumn("RR_ExpectedResultUncertaintyUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ExpectedResultUncertaintyUnits)
            Me.columnRR_ExpectedResultUnits = New Global.System.Data.DataColumn("RR_ExpectedResultUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ExpectedResultUnits)
            Me.columnRR_LabAnalysisID = New Global.System.Data.DataColumn("RR_LabAnalysisID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_LabAnalysisID)
            Me.columnRR_LabAnalyteID = New Global.System.Data.DataColumn("RR_LabAnalyteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_LabAnalyteID)
            Me.columnRR_LabQualifiers = New Global.System.Data.DataColumn("RR_LabQualifiers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_LabQualifiers)
            Me.columnRR_LabResultStatus = New Global.System.Data.DataColumn("RR_LabResultStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_LabResultStatus)
            Me.columnRR_PeakID = New Global.System.Data.DataColumn("RR_PeakID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_PeakID)
            Me.columnRR_PercentDifference = New Global.System.Data.DataColumn("RR_PercentDifference", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_PercentDifference)
            Me.columnRR_PercentDifferenceLimitHigh = New Global.System.Data.DataColumn("RR_PercentDifferenceLimitHigh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_PercentDifferenceLimitHigh)
            Me.columnRR_PercentDifferenceLimitLow = New Global.System.Data.DataColumn("RR_PercentDifferenceLimitLow", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_PercentDifferenceLimitLow)
            Me.columnRR_PercentDifferenceLimitType = New Global.System.Data.DataColumn("RR_PercentDifferenceLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_PercentDifferenceLimitType)
            Me.columnRR_PercentRecovery = New Global.System.Data.DataColumn("RR_PercentRecovery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_PercentRecovery)
            Me.columnRR_PercentRecoveryLimitHigh = New Global.System.Data.DataColumn("RR_PercentRecoveryLimitHigh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_PercentRecoveryLimitHigh)
            Me.columnRR_PercentRecoveryLimitLow = New Global.System.Data.DataColumn("RR_PercentRecoveryLimitLow", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_PercentRecoveryLimitLow)
            Me.columnRR_PercentRecoveryLimitType = New Global.System.Data.DataColumn("RR_PercentRecoveryLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_PercentRecoveryLimitType)
            Me.columnRR_PercentRecoveryType = New Global.System.Data.DataColumn("RR_PercentRecoveryType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_PercentRecoveryType)
            Me.columnRR_QuantitationLimit = New Global.System.Data.DataColumn("RR_QuantitationLimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_QuantitationLimit)
            Me.columnRR_QuantitationLimitType = New Global.System.Data.DataColumn("RR_QuantitationLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_QuantitationLimitType)
            Me.columnRR_QuantitationLimitUnits = New Global.System.Data.DataColumn("RR_QuantitationLimitUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_QuantitationLimitUnits)
            Me.columnRR_ReportingLimit = New Global.System.Data.DataColumn("RR_ReportingLimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ReportingLimit)
            Me.columnRR_ReportingLimitType = New Global.System.Data.DataColumn("RR_ReportingLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ReportingLimitType)
            Me.columnRR_ReportingLimitUnits = New Global.System.Data.DataColumn("RR_ReportingLimitUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ReportingLimitUnits)
            Me.columnRR_Result = New Global.System.Data.DataColumn("RR_Result", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_Result)
            Me.columnRR_ResultLimitHigh = New Global.System.Data.DataColumn("RR_ResultLimitHigh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ResultLimitHigh)
            Me.columnRR_ResultLimitLow = New Global.System.Data.DataColumn("RR_ResultLimitLow", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ResultLimitLow)
            Me.columnRR_ResultLimitType = New Global.System.Data.DataColumn("RR_ResultLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ResultLimitType)
            Me.columnRR_ResultType = New Global.System.Data.DataColumn("RR_ResultType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ResultType)
            Me.columnRR_ResultUncertainty = New Global.System.Data.DataColumn("RR_ResultUncertainty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ResultUncertainty)
            Me.columnRR_ResultUncertaintyConfidenceLevel = New Global.System.Data.DataColumn("RR_ResultUncertaintyConfidenceLevel", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ResultUncertaintyConfidenceLevel)
            Me.columnRR_ResultUncertaintyDetermination = New Global.System.Data.DataColumn("RR_ResultUncertaintyDetermination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ResultUncertaintyDetermination)
            Me.columnRR_ResultUncertaintyIntervalType = New Global.System.Data.DataColumn("RR_ResultUncertaintyIntervalType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ResultUncertaintyIntervalType)
            Me.columnRR_ResultUncertaintyLimitHigh = New Global.System.Data.DataColumn("RR_ResultUncertaintyLimitHigh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ResultUncertaintyLimitHigh)
            Me.columnRR_ResultUncertaintyLimitLow = New Global.System.Data.DataColumn("RR_ResultUncertaintyLimitLow", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ResultUncertaintyLimitLow)
            Me.columnRR_ResultUncertaintyType = New Global.System.Data.DataColumn("RR_ResultUncertaintyType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ResultUncertaintyType)
            Me.columnRR_ResultUncertaintyUnits = New Global.System.Data.DataColumn("RR_ResultUncertaintyUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ResultUncertaintyUnits)
            Me.columnRR_ResultUnits = New Global.System.Data.DataColumn("RR_ResultUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_ResultUnits)
            Me.columnRR_RetentionTime = New Global.System.Data.DataColumn("RR_RetentionTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_RetentionTime)
            Me.columnRR_RetentionTimeUnits = New Global.System.Data.DataColumn("RR_RetentionTimeUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_RetentionTimeUnits)
            Me.columnRR_RPD = New Global.System.Data.DataColumn("RR_RPD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_RPD)
            Me.columnRR_RPDLimitHigh = New Global.System.Data.DataColumn("RR_RPDLimitHigh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_RPDLimitHigh)
            Me.columnRR_RPDLimitType = New Global.System.Data.DataColumn("RR_RPDLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_RPDLimitType)
            Me.columnRR_RPDType = New Global.System.Data.DataColumn("RR_RPDType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR_RPDType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_ReportedResults", New Global.System.Data.DataColumn() {Me.columnClientSampleID, Me.columnClientMethodID, Me.columnFiltered, Me.columnRR_CASRegistryNumber}, false))
            Me.columnBottles.MaxLength = 20
            Me.columnBottleType.MaxLength = 45
            Me.columnClientID.MaxLength = 20
            Me.columnClientMethodCategory.MaxLength = 20
            Me.columnClientMethodCode.MaxLength = 20
            Me.columnClientMethodID.AllowDBNull = false
            Me.columnClientMethodID.MaxLength = 20
            Me.columnClientMethodModificationDescription.MaxLength = 60
            Me.columnClientMethodModificationID.MaxLength = 60
            Me.columnClientMethodName.MaxLength = 255
            Me.columnClientMethodSource.MaxLength = 60
            Me.columnClientMethodType.MaxLength = 60
            Me.columnClientMethodVersion.MaxLength = 60
            Me.columnClientName.MaxLength = 20
            Me.columnClientSampleID.AllowDBNull = false
            Me.columnClientSampleID.MaxLength = 40
            Me.columnComment.MaxLength = 60
            Me.columnComposite.MaxLength = 3
            Me.columnCoolerID.MaxLength = 30
            Me.columnCustodyID.MaxLength = 40
            Me.columnEquipmentBatch.MaxLength = 60
            Me.columnFiltered.AllowDBNull = false
            Me.columnFiltered.DefaultValue = CType("No",String)
            Me.columnFiltered.MaxLength = 3
            Me.columnLabContract.MaxLength = 60
            Me.columnLabContractModificationDescription.MaxLength = 60
            Me.columnLabContractModificationID.MaxLength = 60
            Me.columnLabID.AllowDBNull = false
            Me.columnLabID.MaxLength = 20
            Me.columnLabMethodID.MaxLength = 20
            Me.columnLabMethodName.MaxLength = 20
            Me.columnLabName.MaxLength = 255
            Me.columnLabReportingBatch.MaxLength = 60
            Me.columnLabSampleID.MaxLength = 20
            Me.columnLocationID.MaxLength = 20
            Me.columnLocationName.MaxLength = 40
            Me.columnMatrixID.AllowDBNull = false
            Me.columnMatrixID.MaxLength = 30
            Me.columnMatrixMedium.MaxLength = 20
            Me.columnMethodBatch.MaxLength = 20
            Me.columnMethodCategory.MaxLength = 20
            Me.columnMethodCode.MaxLength = 20
            Me.columnMethodID.MaxLength = 20
            Me.columnMethodLevel.MaxLength = 20
            Me.columnMethodModificationDescription.MaxLength = 60
            Me.columnMethodModificationID.MaxLength = 60
            Me.columnMethodName.MaxLength = 255
            Me.columnMethodSource.MaxLength = 60
            Me.columnMethodType.MaxLength = 60
            Me.columnMethodVersion.MaxLength = 60
            Me.columnOriginalClientSampleID.MaxLength = 40
            Me.columnOriginalLabSampleID.MaxLength = 40
            Me.columnPhaseAnalyzed.MaxLength = 20
            Me.columnPreservative.MaxLength = 20
            Me.columnProjectID.MaxLength = 20
            Me.columnProjectName.MaxLength = 60
            Me.columnQCCategory.MaxLength = 20
            Me.columnQCLinkage.MaxLength = 20
            Me.columnQCType.AllowDBNull = false
            Me.columnQCType.MaxLength = 60
            Me.columnQuarantine.MaxLength = 3
            Me.columnSamplingBatch.MaxLength = 20
            Me.columnShippingBatch.MaxLength = 20
            Me.columnSiteID.MaxLength = 20
            Me.columnSiteName.MaxLength = 20
            Me.columnStorageBatch.MaxLength = 60
            Me.columnRR_AnalysisGroupID.MaxLength = 60
            Me.columnRR_AnalyteGroupID.MaxLength = 60
            Me.columnRR_AnalyteName.MaxLength = 255
            Me.columnRR_AnalyteNameContext.MaxLength = 60
            Me.columnRR_AnalyteType.AllowDBNull = false
            Me.columnRR_AnalyteType.MaxLength = 30
            Me.columnRR_CASRegistryNumber.AllowDBNull = false
            Me.columnRR_CASRegistryNumber.MaxLength = 15
            Me.columnRR_ClientAnalyteID.AllowDBNull = false
            Me.columnRR_ClientAnalyteID.MaxLength = 15
            Me.columnRR_ClientAnalyteName.MaxLength = 255
            Me.columnRR_ClientDetectionLimit.MaxLength = 20
            Me.columnRR_ClientDetectionLimitUnits.MaxLength = 15
            Me.columnRR_ClientQuantitationLimit.MaxLength = 20
            Me.columnRR_ClientQuantitationLimitUnits.MaxLength = 15
            Me.columnRR_Comment.MaxLength = 60
            Me.columnRR_DetectionLimit.MaxLength = 20
            Me.columnRR_DetectionLimitType.MaxLength = 60
            Me.columnRR_DetectionLimitUnits.MaxLength = 15
            Me.columnRR_ExpectedResultUncertaintyDetermination.MaxLength = 60
            Me.columnRR_ExpectedResultUncertaintyIntervalType.MaxLength = 20
            Me.columnRR_ExpectedResultUncertaintyType.MaxLength = 60
            Me.columnRR_ExpectedResultUncertaintyUnits.MaxLength = 15
            Me.columnRR_ExpectedResultUnits.MaxLength = 60
            Me.columnRR_LabAnalysisID.AllowDBNull = false
            Me.columnRR_LabAnalysisID.MaxLength = 20
            Me.columnRR_LabAnalyteID.MaxLength = 15
            Me.columnRR_LabQualifiers.MaxLength = 20
            Me.columnRR_LabResultStatus.MaxLength = 15
            Me.columnRR_PeakID.MaxLength = 60
            Me.columnRR_PercentDifferenceLimitType.MaxLength = 10
            Me.columnRR_PercentRecovery.MaxLength = 14
            Me.columnRR_PercentRecoveryLimitHigh.MaxLength = 8
            Me.columnRR_PercentRecoveryLimitLow.MaxLength = 8
            Me.columnRR_PercentRecoveryLimitType.MaxLength = 10
            Me.columnRR_PercentRecoveryType.MaxLength = 14
            Me.columnRR_QuantitationLimit.MaxLength = 20
            Me.columnRR_QuantitationLimitType.MaxLength = 20
            Me.columnRR_QuantitationLimitUnits.MaxLength = 15
            Me.columnRR_ReportingLimit.MaxLength = 20
            Me.columnRR_ReportingLimitType.MaxLength = 20
            Me.columnRR_ReportingLimitUnits.MaxLength = 15
            Me.columnRR_Result.MaxLength = 20
            Me.columnRR_ResultLimitType.MaxLength = 10
            Me.columnRR_ResultType.AllowDBNull = false
            Me.columnRR_ResultType.MaxLength = 20
            Me.columnRR_ResultUncertainty.MaxLength = 20
            Me.columnRR_ResultUncertaintyDetermination.MaxLength = 60
            Me.columnRR_ResultUncertaintyIntervalType.MaxLength = 20
            Me.columnRR_ResultUncertaintyType.MaxLength = 10
            Me.columnRR_ResultUncertaintyUnits.MaxLength = 15
            Me.columnRR_ResultUnits.MaxLength = 15
            Me.columnRR_RetentionTime.MaxLength = 8
            Me.columnRR_RetentionTimeUnits.MaxLength = 15
            Me.columnRR_RPD.MaxLength = 8
            Me.columnRR_RPDLimitHigh.MaxLength = 8
            Me.columnRR_RPDLimitType.MaxLength = 10
            Me.columnRR_RPDType.MaxLength = 14
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReportedResultsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReportedResultsRow)
        End Function
        
    End Class
    
End Class
