Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisGroupAnalytesDataTable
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
            Me.columnAG_AnalysisGroupID = New Global.System.Data.DataColumn("AG_AnalysisGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_AnalysisGroupID)
            Me.columnAG_AnalysisType = New Global.System.Data.DataColumn("AG_AnalysisType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_AnalysisType)
            Me.columnAG_Comment = New Global.System.Data.DataColumn("AG_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_Comment)
            Me.columnAG_A_AmountAdded = New Global.System.Data.DataColumn("AG_A_AmountAdded", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_AmountAdded)
            Me.columnAG_A_AmountAddedUnits = New Global.System.Data.DataColumn("AG_A_AmountAddedUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_AmountAddedUnits)
            Me.columnAG_A_AmountAddedLocation = New Global.System.Data.DataColumn("AG_A_AmountAddedLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_AmountAddedLocation)
            Me.columnAG_A_AnalyteGroupID = New Global.System.Data.DataColumn("AG_A_AnalyteGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_AnalyteGroupID)
            Me.columnAG_A_AnalyteName = New Global.System.Data.DataColumn("AG_A_AnalyteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_AnalyteName)
            Me.columnAG_A_AnalyteNameContext = New Global.System.Data.DataColumn("AG_A_AnalyteNameContext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_AnalyteNameContext)
            Me.columnAG_A_AnalyteType = New Global.System.Data.DataColumn("AG_A_AnalyteType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_AnalyteType)
            Me.columnAG_A_BiasErrorRatio = New Global.System.Data.DataColumn("AG_A_BiasErrorRatio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_BiasErrorRatio)
            Me.columnAG_A_CalibrationBasis = New Global.System.Data.DataColumn("AG_A_CalibrationBasis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CalibrationBasis)
            Me.columnAG_A_CalibrationFactor = New Global.System.Data.DataColumn("AG_A_CalibrationFactor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CalibrationFactor)
            Me.columnAG_A_CalibrationFactorUnits = New Global.System.Data.DataColumn("AG_A_CalibrationFactorUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CalibrationFactorUnits)
            Me.columnAG_A_CalibrationType = New Global.System.Data.DataColumn("AG_A_CalibrationType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CalibrationType)
            Me.columnAG_A_CASRegistryNumber = New Global.System.Data.DataColumn("AG_A_CASRegistryNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CASRegistryNumber)
            Me.columnAG_A_ClientAnalyteID = New Global.System.Data.DataColumn("AG_A_ClientAnalyteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ClientAnalyteID)
            Me.columnAG_A_ClientAnalyteName = New Global.System.Data.DataColumn("AG_A_ClientAnalyteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ClientAnalyteName)
            Me.columnAG_A_Coeffa0 = New Global.System.Data.DataColumn("AG_A_Coeffa0", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_Coeffa0)
            Me.columnAG_A_Coeffa1 = New Global.System.Data.DataColumn("AG_A_Coeffa1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_Coeffa1)
            Me.columnAG_A_Coeffa2 = New Global.System.Data.DataColumn("AG_A_Coeffa2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_Coeffa2)
            Me.columnAG_A_Coeffa3 = New Global.System.Data.DataColumn("AG_A_Coeffa3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_Coeffa3)
            Me.columnAG_A_CoeffOfDetermination = New Global.System.Data.DataColumn("AG_A_CoeffOfDetermination", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CoeffOfDetermination)
            Me.columnAG_A_CoeffOfDeterminationLimitLow = New Global.System.Data.DataColumn("AG_A_CoeffOfDeterminationLimitLow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CoeffOfDeterminationLimitLow)
            Me.columnAG_A_CoeffOfDeterminationLimitType = New Global.System.Data.DataColumn("AG_A_CoeffOfDeterminationLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CoeffOfDeterminationLimitType)
            Me.columnAG_A_Comment = New Global.System.Data.DataColumn("AG_A_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_Comment)
            Me.columnAG_A_CorrelationCoeff = New Global.System.Data.DataColumn("AG_A_CorrelationCoeff", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CorrelationCoeff)
            Me.columnAG_A_CorrelationCoeffLimitLow = New Global.System.Data.DataColumn("AG_A_CorrelationCoeffLimitLow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CorrelationCoeffLimitLow)
            Me.columnAG_A_CorrelationCoeffLimitType = New Global.System.Data.DataColumn("AG_A_CorrelationCoeffLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CorrelationCoeffLimitType)
            Me.columnAG_A_Counts = New Global.System.Data.DataColumn("AG_A_Counts", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_Counts)
            Me.columnAG_A_CountsUncertainty = New Global.System.Data.DataColumn("AG_A_CountsUncertainty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CountsUncertainty)
            Me.columnAG_A_CountsUncertaintyConfidenceLevel = New Global.System.Data.DataColumn("AG_A_CountsUncertaintyConfidenceLevel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CountsUncertaintyConfidenceLevel)
            Me.columnAG_A_CountsUncertaintyDetermination = New Global.System.Data.DataColumn("AG_A_CountsUncertaintyDetermination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CountsUncertaintyDetermination)
            Me.columnAG_A_CountsUncertaintyIntervalType = New Global.System.Data.DataColumn("AG_A_CountsUncertaintyIntervalType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CountsUncertaintyIntervalType)
            Me.columnAG_A_CountsUncertaintyLimitHigh = New Global.System.Data.DataColumn("AG_A_CountsUncertaintyLimitHigh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CountsUncertaintyLimitHigh)
            Me.columnAG_A_CountsUncertaintyLimitLow = New Global.System.Data.DataColumn("AG_A_CountsUncertaintyLimitLow", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CountsUncertaintyLimitLow)
            Me.columnAG_A_CountsUncertaintyType = New Global.System.Data.DataColumn("AG_A_CountsUncertaintyType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CountsUncertaintyType)
            Me.columnAG_A_CountsUnits = New Global.System.Data.DataColumn("AG_A_CountsUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_CountsUnits)
            Me.columnAG_A_DetectionLimit = New Global.System.Data.DataColumn("AG_A_DetectionLimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_DetectionLimit)
            Me.columnAG_A_DetectionLimitType = New Global.System.Data.DataColumn("AG_A_DetectionLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_DetectionLimitType)
            Me.columnAG_A_DetectionLimitUnits = New Global.System.Data.DataColumn("AG_A_DetectionLimitUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_DetectionLimitUnits)
            Me.columnAG_A_DifferenceErrorRatio = New Global.System.Data.DataColumn("AG_A_DifferenceErrorRatio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_DifferenceErrorRatio)
            Me.columnAG_A_Efficiency = New Global.System.Data.DataColumn("AG_A_Efficiency", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_Efficiency)
            Me.columnAG_A_ExpectedResult = New Global.System.Data.DataColumn("AG_A_ExpectedResult", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ExpectedResult)
            Me.columnAG_A_ExpectedResultUncertainty = New Global.System.Data.DataColumn("AG_A_ExpectedResultUncertainty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ExpectedResultUncertainty)
            Me.columnAG_A_ExpectedResultUncertaintyConfidenceLevel = New Global.System.Data.DataColumn("AG_A_ExpectedResultUncertaintyConfidenceLevel", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ExpectedResultUncertaintyConfidenceLevel)
            Me.columnAG_A_ExpectedResultUncertaintyDetermination = New Global.System.Data.DataColumn("AG_A_ExpectedResultUncertaintyDetermination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ExpectedResultUncertaintyDetermination)
            Me.columnAG_A_ExpectedResultUncertaintyIntervalType = New Global.System.Data.DataColumn("AG_A_ExpectedResultUncertaintyIntervalType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ExpectedResultUncertaintyIntervalType)
            Me.columnAG_A_ExpectedResultUncertaintyLimitHigh = New Global.System.Data.DataColumn("AG_A_ExpectedResultUncertaintyLimitHigh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ExpectedResultUncertaintyLimitHigh)
            Me.columnAG_A_ExpectedResultUncertaintyLimitLow = New Global.System.Data.DataColumn("AG_A_ExpectedResultUncertaintyLimitLow", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ExpectedResultUncertaintyLimitLow)
            Me.columnAG_A_ExpectedResultUncertaintyType = New Global.System.Data.DataColumn("AG_A_ExpectedResultUncertaintyType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ExpectedResultUncertaintyType)
            Me.columnAG_A_ExpectedResultUncertaintyUnits = New Global.System.Data.DataColumn("AG_A_ExpectedResultUncertaintyUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ExpectedResultUncertaintyUnits)
            Me.columnAG_A_ExpectedResultUnits = New Global.System.Data.DataColumn("AG_A_ExpectedResultUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ExpectedResultUnits)
            Me.columnAG_A_Inclusion = New Global.System.Data.DataColumn("AG_A_Inclusion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_Inclusion)
            Me.columnAG_A_IntermediateResult = New Global.System.Data.DataColumn("AG_A_IntermediateResult", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_IntermediateResult)
            Me.columnAG_A_IntermediateResultLimitHigh = New Global.System.Data.DataColumn("AG_A_IntermediateResultLimitHigh", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_IntermediateResultLimitHigh)
            Me.columnAG_A_IntermediateResultLimitLow = New Global.System.Data.DataColumn("AG_A_IntermediateResultLimitLow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_IntermediateResultLimitLow)
            Me.columnAG_A_IntermediateResultLimitType = New Global.System.Data.DataColumn("AG_A_IntermediateResultLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_IntermediateResultLimitType)
            Me.columnAG_A_IntermediateResultUnits = New Global.System.Data.DataColumn("AG_A_IntermediateResultUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_IntermediateResultUnits)
            Me.columnAG_A_LabAnalyteID = New Global.System.Data.DataColumn("AG_A_LabAnalyteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_LabAnalyteID)
            Me.columnAG_A_LabQualifiers = New Global.System.Data.DataColumn("AG_A_LabQualifiers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_LabQualifiers)
            Me.columnAG_A_LotNumber = New Global.System.Data.DataColumn("AG_A_LotNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_LotNumber)
            Me.columnAG_A_Mass = New Global.System.Data.DataColumn("AG_A_Mass", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_Mass)
            Me.columnAG_A_MassLimitHigh = New Global.System.Data.DataColumn("AG_A_MassLimitHigh", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_MassLimitHigh)
            Me.columnAG_A_MassLimitLow = New Global.System.Data.DataColumn("AG_A_MassLimitLow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_MassLimitLow)
            Me.columnAG_A_MassLimitType = New Global.System.Data.DataColumn("AG_A_MassLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_MassLimitType)
            Me.columnAG_A_MassUnits = New Global.System.Data.DataColumn("AG_A_MassUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_MassUnits)
            Me.columnAG_A_MeanCalibrationFactor = New Global.System.Data.DataColumn("AG_A_MeanCalibrationFactor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_MeanCalibrationFactor)
            Me.columnAG_A_MeanCalibrationFactorUnits = New Global.System.Data.DataColumn("AG_A_MeanCalibrationFactorUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_MeanCalibrationFactorUnits)
            Me.columnAG_A_MeanRRF = New Global.System.Data.DataColumn("AG_A_MeanRRF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_MeanRRF)
            Me.columnAG_A_MeanRRFLimitLow = New Global.System.Data.DataColumn("AG_A_MeanRRFLimitLow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_MeanRRFLimitLow)
            Me.columnAG_A_MeanRRFLimitType = New Global.System.Data.DataColumn("AG_A_MeanRRFLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_MeanRRFLimitType)
            Me.columnAG_A_PeakID = New Global.System.Data.DataColumn("AG_A_PeakID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_PeakID)
            Me.columnAG_A_PercentBreakdown = New Global.System.Data.DataColumn("AG_A_PercentBreakdown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_PercentBreakdown)
            Me.columnAG_A_PercentBreakdownLimitHigh = New Global.System.Data.DataColumn("AG_A_PercentBreakdownLimitHigh", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_PercentBreakdownLimitHigh)
            Me.columnAG_A_PercentBreakdownLimitType = New Global.System.Data.DataColumn("AG_A_PercentBreakdownLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_PercentBreakdownLimitType)
            Me.columnAG_A_PercentDifference = New Global.System.Data.DataColumn("AG_A_PercentDifference", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_PercentDifference)
            Me.columnAG_A_PercentDifferenceLimitHigh = New Global.System.Data.DataColumn("AG_A_PercentDifferenceLimitHigh", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_PercentDifferenceLimitHigh)
            Me.columnAG_A_PercentDifferenceLimitLow = New Global.System.Data.DataColumn("AG_A_PercentDifferenceLimitLow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_PercentDifferenceLimitLow)
            Me.columnAG_A_PercentDifferenceLimitType = New Global.System.Data.DataColumn("AG_A_PercentDifferenceLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_PercentDifferenceLimitType)
            Me.columnAG_A_PercentMatch = New Global.System.Data.DataColumn("AG_A_PercentMatch", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_PercentMatch)
            Me.columnAG_A_PercentRecovery = New Global.System.Data.DataColumn("AG_A_PercentRecovery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_PercentRecovery)
            Me.columnAG_A_PercentRecoveryLimitHigh = New Global.System.Data.DataColumn("AG_A_PercentRecoveryLimitHigh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_PercentRecoveryLimitHigh)
            Me.columnAG_A_PercentRecoveryLimitLow = New Global.System.Data.DataColumn("AG_A_PercentRecoveryLimitLow", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_PercentRecoveryLimitLow)
            Me.columnAG_A_PercentRecoveryLimitType = New Global.System.Data.DataColumn("AG_A_PercentRecoveryLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_PercentRecoveryLimitType)
            Me.columnAG_A_PercentRecoveryType = New Global.System.Data.DataColumn("AG_A_PercentRecoveryType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_PercentRecoveryType)
            Me.columnAG_A_PercentRSD = New Global.System.Data.DataColumn("AG_A_PercentRSD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_PercentRSD)
            Me.columnAG_A_PercentRSDLimitHigh = New Global.System.Data.DataColumn("AG_A_PercentRSDLimitHigh", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_PercentRSDLimitHigh)
            Me.columnAG_A_PercentRSDLimitLow = New Global.System.Data.DataColumn("AG_A_PercentRSDLimitLow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_PercentRSDLimitLow)
            Me.columnAG_A_PercentRSDLimitType = New Global.System.Data.DataColumn("AG_A_PercentRSDLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_PercentRSDLimitType)
            Me.columnAG_A_QuantitationBasis = New Global.System.Data.DataColumn("AG_A_QuantitationBasis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_QuantitationBasis)
            Me.columnAG_A_QuantitationLimit = New Global.System.Data.DataColumn("AG_A_QuantitationLimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_QuantitationLimit)
            Me.columnAG_A_QuantitationLimitType = New Global.System.Data.DataColumn("AG_A_QuantitationLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_QuantitationLimitType)
            Me.columnAG_A_QuantitationLimitUnits = New Global.System.Data.DataColumn("AG_A_QuantitationLimitUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_QuantitationLimitUnits)
            Me.columnAG_A_ReportingLimit = New Global.System.Data.DataColumn("AG_A_ReportingLimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ReportingLimit)
            Me.columnAG_A_ReportingLimitType = New Global.System.Data.DataColumn("AG_A_ReportingLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ReportingLimitType)
            Me.columnAG_A_ReportingLimitUnits = New Global.System.Data.DataColumn("AG_A_ReportingLimitUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ReportingLimitUnits)
            Me.columnAG_A_Response = New Global.System.Data.DataColumn("AG_A_Response", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_Response)
            Me.columnAG_A_ResponseLimitHigh = New Global.System.Data.DataColumn("AG_A_ResponseLimitHigh", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ResponseLimitHigh)
            Me.columnAG_A_ResponseLimitLow = New Global.System.Data.DataColumn("AG_A_ResponseLimitLow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ResponseLimitLow)
            Me.columnAG_A_ResponseLimitType = New Global.System.Data.DataColumn("AG_A_ResponseLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ResponseLimitType)
            Me.columnAG_A_ResponseUnits = New Global.System.Data.DataColumn("AG_A_ResponseUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ResponseUnits)
            Me.columnAG_A_Result = New Global.System.Data.DataColumn("AG_A_Result", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_Result)
            Me.columnAG_A_ResultLimitHigh = New Global.System.Data.DataColumn("AG_A_ResultLimitHigh", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ResultLimitHigh)
            Me.columnAG_A_ResultLimitLow = New Global.System.Data.DataColumn("AG_A_ResultLimitLow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ResultLimitLow)
            Me.columnAG_A_ResultLimitType = New Global.System.Data.DataColumn("AG_A_ResultLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ResultLimitType)
            Me.columnAG_A_ResultType = New Global.System.Data.DataColumn("AG_A_ResultType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ResultType)
            Me.columnAG_A_ResultUncertainty = New Global.System.Data.DataColumn("AG_A_ResultUncertainty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ResultUncertainty)
            Me.columnAG_A_ResultUncertaintyConfidenceLevel = New Global.System.Data.DataColumn("AG_A_ResultUncertaintyConfidenceLevel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ResultUncertaintyConfidenceLevel)
            Me.columnAG_A_ResultUncertaintyDetermination = New Global.System.Data.DataColumn("AG_A_ResultUncertaintyDetermination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ResultUncertaintyDetermination)
            Me.columnAG_A_ResultUncertaintyIntervalType = New Global.System.Data.DataColumn("AG_A_ResultUncertaintyIntervalType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ResultUncertaintyIntervalType)
            Me.columnAG_A_ResultUncertaintyLimitHigh = New Global.System.Data.DataColumn("AG_A_ResultUncertaintyLimitHigh", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ResultUncertaintyLimitHigh)
            Me.columnAG_A_ResultUncertaintyLimitLow = New Global.System.Data.DataColumn("AG_A_ResultUncertaintyLimitLow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ResultUncertaintyLimitLow)
            Me.columnAG_A_ResultUncertaintyType = New Global.System.Data.DataColumn("AG_A_ResultUncertaintyType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ResultUncertaintyType)
            Me.columnAG_A_ResultUncertaintyUnits = New Global.System.Data.DataColumn("AG_A_ResultUncertaintyUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ResultUncertaintyUnits)
            Me.columnAG_A_ResultUnits = New Global.System.Data.DataColumn("AG_A_ResultUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_ResultUnits)
            Me.columnAG_A_RPD = New Global.System.Data.DataColumn("AG_A_RPD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_RPD)
            Me.columnAG_A_RPDLimitHigh = New Global.System.Data.DataColumn("AG_A_RPDLimitHigh", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_RPDLimitHigh)
            Me.columnAG_A_RPDLimitType = New Global.System.Data.DataColumn("AG_A_RPDLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_RPDLimitType)
            Me.columnAG_A_RPDType = New Global.System.Data.DataColumn("AG_A_RPDType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_RPDType)
            Me.columnAG_A_RRF = New Global.System.Data.DataColumn("AG_A_RRF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_RRF)
            Me.columnAG_A_RRFLimitLow = New Global.System.Data.DataColumn("AG_A_RRFLimitLow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_RRFLimitLow)
            Me.columnAG_A_RRFLimitType = New Global.System.Data.DataColumn("AG_A_RRFLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_RRFLimitType)
            Me.columnAG_A_StandardConcentration = New Global.System.Data.DataColumn("AG_A_StandardConcentration", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_StandardConcentration)
            Me.columnAG_A_StandardConcentrationUnits = New Global.System.Data.DataColumn("AG_A_StandardConcentrationUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_StandardConcentrationUnits)
            Me.columnAG_A_StandardDeviation = New Global.System.Data.DataColumn("AG_A_StandardDeviation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_StandardDeviation)
            Me.columnAG_A_StandardDeviationUnits = New Global.System.Data.DataColumn("AG_A_StandardDeviationUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_StandardDeviationUnits)
            Me.columnAG_A_StandardFinalAmount = New Global.System.Data.DataColumn("AG_A_StandardFinalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_StandardFinalAmount)
            Me.columnAG_A_StandardFinalAmountUnits = New Global.System.Data.DataColumn("AG_A_StandardFinalAmountUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_StandardFinalAmountUnits)
            Me.columnAG_A_StandardID = New Global.System.Data.DataColumn("AG_A_StandardID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_StandardID)
            Me.columnAG_A_StandardSource = New Global.System.Data.DataColumn("AG_A_StandardSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_StandardSource)
            Me.columnAG_A_TailingFactor = New Global.System.Data.DataColumn("AG_A_TailingFactor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_TailingFactor)
            Me.columnAG_A_TailingFactorLimitHigh = New Global.System.Data.DataColumn("AG_A_TailingFactorLimitHigh", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_TailingFactorLimitHigh)
            Me.columnAG_A_TailingFactorLimitType = New Global.System.Data.DataColumn("AG_A_TailingFactorLimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_TailingFactorLimitType)
            Me.columnAG_A_Wavelength = New Global.System.Data.DataColumn("AG_A_Wavelength", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_Wavelength)
            Me.columnAG_A_WavelengthUnits = New Global.System.Data.DataColumn("AG_A_WavelengthUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_WavelengthUnits)
            Me.columnAG_A_WeightingFactor = New Global.System.Data.DataColumn("AG_A_WeightingFactor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_WeightingFactor)
            Me.columnAG_A_Peak = New Global.System.Data.DataColumn("AG_A_Peak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_A_Peak)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AnalysisGroupAnalytes", New Global.System.Data.DataColumn() {Me.columnClientSampleID, Me.columnClientMethodID, Me.columnAG_A_CASRegistryNumber, Me.columnAG_AnalysisType, Me.columnFiltered}, false))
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
            Me.columnAG_AnalysisGroupID.AllowDBNull = false
            Me.columnAG_AnalysisGroupID.MaxLength = 60
            Me.columnAG_AnalysisType.AllowDBNull = false
            Me.columnAG_AnalysisType.MaxLength = 10
            Me.columnAG_Comment.MaxLength = 60
            Me.columnAG_A_AmountAddedUnits.MaxLength = 15
            Me.columnAG_A_AmountAddedLocation.MaxLength = 20
            Me.columnAG_A_AnalyteGroupID.MaxLength = 60
            Me.columnAG_A_AnalyteName.MaxLength = 255
            Me.columnAG_A_AnalyteNameContext.MaxLength = 60
            Me.columnAG_A_AnalyteType.MaxLength = 30
            Me.columnAG_A_CalibrationBasis.MaxLength = 10
            Me.columnAG_A_CalibrationFactorUnits.MaxLength = 15
            Me.columnAG_A_CalibrationType.MaxLength = 15
            Me.columnAG_A_CASRegistryNumber.AllowDBNull = false
            Me.columnAG_A_CASRegistryNumber.MaxLength = 15
            Me.columnAG_A_ClientAnalyteID.AllowDBNull = false
            Me.columnAG_A_ClientAnalyteID.MaxLength = 15
            Me.columnAG_A_ClientAnalyteName.MaxLength = 255
            Me.columnAG_A_Comment.MaxLength = 60
            Me.columnAG_A_CorrelationCoeffLimitType.MaxLength = 10
            Me.columnAG_A_CountsUncertaintyDetermination.MaxLength = 60
            Me.columnAG_A_CountsUncertaintyIntervalType.MaxLength = 20
            Me.columnAG_A_CountsUncertaintyType.MaxLength = 10
            Me.columnAG_A_CountsUnits.MaxLength = 20
            Me.columnAG_A_DetectionLimit.MaxLength = 20
            Me.columnAG_A_DetectionLimitType.MaxLength = 60
            Me.columnAG_A_DetectionLimitUnits.MaxLength = 15
            Me.columnAG_A_ExpectedResultUncertaintyDetermination.MaxLength = 60
            Me.columnAG_A_ExpectedResultUncertaintyIntervalType.MaxLength = 20
            Me.columnAG_A_ExpectedResultUncertaintyType.MaxLength = 60
            Me.columnAG_A_ExpectedResultUncertaintyUnits.MaxLength = 15
            Me.columnAG_A_ExpectedResultUnits.MaxLength = 15
            Me.columnAG_A_Inclusion.MaxLength = 60
            Me.columnAG_A_IntermediateResultLimitType.MaxLength = 10
            Me.columnAG_A_IntermediateResultUnits.MaxLength = 15
            Me.columnAG_A_LabAnalyteID.MaxLength = 20
            Me.columnAG_A_LabQualifiers.MaxLength = 20
            Me.columnAG_A_LotNumber.MaxLength = 60
            Me.columnAG_A_MassLimitType.MaxLength = 10
            Me.columnAG_A_MassUnits.MaxLength = 15
            Me.columnAG_A_MeanCalibrationFactorUnits.MaxLength = 15
            Me.columnAG_A_MeanRRFLimitType.MaxLength = 10
            Me.columnAG_A_PeakID.MaxLength = 60
            Me.columnAG_A_PercentBreakdownLimitType.MaxLength = 10
            Me.columnAG_A_PercentDifferenceLimitType.MaxLength = 10
            Me.columnAG_A_PercentRecovery.MaxLength = 14
            Me.columnAG_A_PercentRecoveryLimitHigh.MaxLength = 8
            Me.columnAG_A_PercentRecoveryLimitLow.MaxLength = 8
            Me.columnAG_A_PercentRecoveryLimitType.MaxLength = 10
            Me.columnAG_A_PercentRecoveryType.MaxLength = 14
            Me.columnAG_A_PercentRSDLimitType.MaxLength = 10
            Me.columnAG_A_QuantitationBasis.MaxLength = 20
            Me.columnAG_A_QuantitationLimit.MaxLength = 20
            Me.columnAG_A_QuantitationLimitType.MaxLength = 20
            Me.columnAG_A_QuantitationLimitUnits.MaxLength = 15
            Me.columnAG_A_ReportingLimit.MaxLength = 20
            Me.columnAG_A_ReportingLimitType.MaxLength = 20
            Me.columnAG_A_ReportingLimitUnits.MaxLength = 15
            Me.columnAG_A_ResponseLimitType.MaxLength = 10
            Me.columnAG_A_ResponseUnits.MaxLength = 15
            Me.columnAG_A_Result.MaxLength = 20
            Me.columnAG_A_ResultLimitType.MaxLength = 10
            Me.columnAG_A_ResultType.AllowDBNull = false
            Me.columnAG_A_ResultType.MaxLength = 20
            Me.columnAG_A_ResultUncertainty.MaxLength = 20
            Me.columnAG_A_ResultUncertaintyDetermination.MaxLength = 60
            Me.columnAG_A_ResultUncertaintyIntervalType.MaxLength = 20
            Me.columnAG_A_ResultUncertaintyType.MaxLength = 10
            Me.columnAG_A_ResultUncertaintyUnits.MaxLength = 15
            Me.columnAG_A_ResultUnits.MaxLength = 15
            Me.columnAG_A_RPDLimitType.MaxLength = 10
            Me.columnAG_A_RPDType.MaxLength = 14
            Me.columnAG_A_RRFLimitType.MaxLength = 10
            Me.columnAG_A_StandardConcentrationUnits.MaxLength = 15
            Me.columnAG_A_StandardDeviationUnits.MaxLength = 15
            Me.columnAG_A_StandardFinalAmountUnits.MaxLength = 15
            Me.columnAG_A_StandardID.MaxLength = 30
            Me.columnAG_A_StandardSource.MaxLength = 60
            Me.columnAG_A_TailingFactorLimitType.MaxLength = 10
            Me.columnAG_A_Wavelength.MaxLength = 60
            Me.columnAG_A_WavelengthUnits.MaxLength = 15
            Me.columnAG_A_WeightingFactor.MaxLength = 35
            Me.columnAG_A_Peak.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AnalysisGroupAnalytesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AnalysisGroupAnalytesRow)
        End Function
        
    End Class
    
End Class
