Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PrepPlusCleanCharacteristicsDataTable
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
            Me.columnA_AliquotAmount = New Global.System.Data.DataColumn("A_AliquotAmount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_AliquotAmount)
            Me.columnA_AliquotAmountUnits = New Global.System.Data.DataColumn("A_AliquotAmountUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_AliquotAmountUnits)
            Me.columnA_AnalysisBatch = New Global.System.Data.DataColumn("A_AnalysisBatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_AnalysisBatch)
            Me.columnA_AnalysisBatchEnd = New Global.System.Data.DataColumn("A_AnalysisBatchEnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_AnalysisBatchEnd)
            Me.columnA_AnalysisDuration = New Global.System.Data.DataColumn("A_AnalysisDuration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_AnalysisDuration)
            Me.columnA_AnalysisDurationUnits = New Global.System.Data.DataColumn("A_AnalysisDurationUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_AnalysisDurationUnits)
            Me.columnA_AnalysisGroupID = New Global.System.Data.DataColumn("A_AnalysisGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_AnalysisGroupID)
            Me.columnA_AnalysisType = New Global.System.Data.DataColumn("A_AnalysisType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_AnalysisType)
            Me.columnA_Analyst = New Global.System.Data.DataColumn("A_Analyst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Analyst)
            Me.columnA_AnalyzedAmount = New Global.System.Data.DataColumn("A_AnalyzedAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_AnalyzedAmount)
            Me.columnA_AnalyzedAmountUnits = New Global.System.Data.DataColumn("A_AnalyzedAmountUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_AnalyzedAmountUnits)
            Me.columnA_AnalyzedDate = New Global.System.Data.DataColumn("A_AnalyzedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_AnalyzedDate)
            Me.columnA_BackgroundCorrection = New Global.System.Data.DataColumn("A_BackgroundCorrection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_BackgroundCorrection)
            Me.columnA_BackgroundRawData = New Global.System.Data.DataColumn("A_BackgroundRawData", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_BackgroundRawData)
            Me.columnA_BackgroundType = New Global.System.Data.DataColumn("A_BackgroundType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_BackgroundType)
            Me.columnA_BottleID = New Global.System.Data.DataColumn("A_BottleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_BottleID)
            Me.columnA_ClientAnalysisID = New Global.System.Data.DataColumn("A_ClientAnalysisID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ClientAnalysisID)
            Me.columnA_ClientMethodCode = New Global.System.Data.DataColumn("A_ClientMethodCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ClientMethodCode)
            Me.columnA_ClientMethodID = New Global.System.Data.DataColumn("A_ClientMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ClientMethodID)
            Me.columnA_ClientMethodModificationDescription = New Global.System.Data.DataColumn("A_ClientMethodModificationDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ClientMethodModificationDescription)
            Me.columnA_ClientMethodModificationID = New Global.System.Data.DataColumn("A_ClientMethodModificationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ClientMethodModificationID)
            Me.columnA_ClientMethodName = New Global.System.Data.DataColumn("A_ClientMethodName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ClientMethodName)
            Me.columnA_ClientMethodSource = New Global.System.Data.DataColumn("A_ClientMethodSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ClientMethodSource)
            Me.columnA_ClientMethodVersion = New Global.System.Data.DataColumn("A_ClientMethodVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ClientMethodVersion)
            Me.columnA_Column = New Global.System.Data.DataColumn("A_Column", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Column)
            Me.columnA_ColumnInternalDiameter = New Global.System.Data.DataColumn("A_ColumnInternalDiameter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ColumnInternalDiameter)
            Me.columnA_ColumnInternalDiameterUnits = New Global.System.Data.DataColumn("A_ColumnInternalDiameterUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ColumnInternalDiameterUnits)
            Me.columnA_ColumnLength = New Global.System.Data.DataColumn("A_ColumnLength", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ColumnLength)
            Me.columnA_ColumnLengthUnits = New Global.System.Data.DataColumn("A_ColumnLengthUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ColumnLengthUnits)
            Me.columnA_Comment = New Global.System.Data.DataColumn("A_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Comment)
            Me.columnA_ConfirmationAnalysisID = New Global.System.Data.DataColumn("A_ConfirmationAnalysisID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ConfirmationAnalysisID)
            Me.columnA_Counts = New Global.System.Data.DataColumn("A_Counts", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Counts)
            Me.columnA_CountsUncertainty = New Global.System.Data.DataColumn("A_CountsUncertainty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_CountsUncertainty)
            Me.columnA_CountsUncertaintyConfidenceLevel = New Global.System.Data.DataColumn("A_CountsUncertaintyConfidenceLevel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_CountsUncertaintyConfidenceLevel)
            Me.columnA_CountsUncertaintyDetermination = New Global.System.Data.DataColumn("A_CountsUncertaintyDetermination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_CountsUncertaintyDetermination)
            Me.columnA_CountsUncertaintyIntervalType = New Global.System.Data.DataColumn("A_CountsUncertaintyIntervalType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_CountsUncertaintyIntervalType)
            Me.columnA_CountsUncertaintyLimitHigh = New Global.System.Data.DataColumn("A_CountsUncertaintyLimitHigh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_CountsUncertaintyLimitHigh)
            Me.columnA_CountsUncertaintyLimitLow = New Global.System.Data.DataColumn("A_CountsUncertaintyLimitLow", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_CountsUncertaintyLimitLow)
            Me.columnA_CountsUncertaintyType = New Global.System.Data.DataColumn("A_CountsUncertaintyType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_CountsUncertaintyType)
            Me.columnA_CountsUnits = New Global.System.Data.DataColumn("A_CountsUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_CountsUnits)
            Me.columnA_DetectorID = New Global.System.Data.DataColumn("A_DetectorID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_DetectorID)
            Me.columnA_DetectorType = New Global.System.Data.DataColumn("A_DetectorType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_DetectorType)
            Me.columnA_DilutionFactor = New Global.System.Data.DataColumn("A_DilutionFactor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_DilutionFactor)
            Me.columnA_Efficiency = New Global.System.Data.DataColumn("A_Efficiency", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Efficiency)
            Me.columnA_HeatedPurge = New Global.System.Data.DataColumn("A_HeatedPurge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_HeatedPurge)
            Me.columnA_Inclusion = New Global.System.Data.DataColumn("A_Inclusion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Inclusion)
            Me.columnA_InjectionVolume = New Global.System.Data.DataColumn("A_InjectionVolume", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_InjectionVolume)
            Me.columnA_InjectionVolumeUnits = New Global.System.Data.DataColumn("A_InjectionVolumeUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_InjectionVolumeUnits)
            Me.columnA_InstrumentID = New Global.System.Data.DataColumn("A_InstrumentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_InstrumentID)
            Me.columnA_InterelementCorrection = New Global.System.Data.DataColumn("A_InterelementCorrection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_InterelementCorrection)
            Me.columnA_LabAnalysisID = New Global.System.Data.DataColumn("A_LabAnalysisID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_LabAnalysisID)
            Me.columnA_LabFileID = New Global.System.Data.DataColumn("A_LabFileID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_LabFileID)
            Me.columnA_LabID = New Global.System.Data.DataColumn("A_LabID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_LabID)
            Me.columnA_LabMethodID = New Global.System.Data.DataColumn("A_LabMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_LabMethodID)
            Me.columnA_LabMethodName = New Global.System.Data.DataColumn("A_LabMethodName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_LabMethodName)
            Me.columnA_LabName = New Global.System.Data.DataColumn("A_LabName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_LabName)
            Me.columnA_MethodCode = New Global.System.Data.DataColumn("A_MethodCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_MethodCode)
            Me.columnA_MethodID = New Global.System.Data.DataColumn("A_MethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_MethodID)
            Me.columnA_MethodModificationDescription = New Global.System.Data.DataColumn("A_MethodModificationDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_MethodModificationDescription)
            Me.columnA_MethodModificationID = New Global.System.Data.DataColumn("A_MethodModificationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_MethodModificationID)
            Me.columnA_MethodName = New Global.System.Data.DataColumn("A_MethodName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_MethodName)
            Me.columnA_MethodSource = New Global.System.Data.DataColumn("A_MethodSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_MethodSource)
            Me.columnA_MethodType = New Global.System.Data.DataColumn("A_MethodType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_MethodType)
            Me.columnA_MethodVersion = New Global.System.Data.DataColumn("A_MethodVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_MethodVersion)
            Me.columnA_OriginalLabAnalysisID = New Global.System.Data.DataColumn("A_OriginalLabAnalysisID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_OriginalLabAnalysisID)
            Me.columnA_PreparationBatch = New Global.System.Data.DataColumn("A_PreparationBatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PreparationBatch)
            Me.columnA_ProcedureID = New Global.System.Data.DataColumn("A_ProcedureID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ProcedureID)
            Me.columnA_ProcedureName = New Global.System.Data.DataColumn("A_ProcedureName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ProcedureName)
            Me.columnA_ReferenceDate = New Global.System.Data.DataColumn("A_ReferenceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ReferenceDate)
            Me.columnA_ResultBasis = New Global.System.Data.DataColumn("A_ResultBasis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ResultBasis)
            Me.columnA_RunBatch = New Global.System.Data.DataColumn("A_RunBatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_RunBatch)
            Me.columnA_SampleAmount = New Global.System.Data.DataColumn("A_SampleAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_SampleAmount)
            Me.columnA_SampleAmountUnits = New Global.System.Data.DataColumn("A_SampleAmountUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_SampleAmountUnits)
            Me.columnA_Temperature = New Global.System.Data.DataColumn("A_Temperature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Temperature)
            Me.columnA_TemperatureUnits = New Global.System.Data.DataColumn("A_TemperatureUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_TemperatureUnits)
            Me.columnA_Wavelength = New Global.System.Data.DataColumn("A_Wavelength", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Wavelength)
            Me.columnA_WavelengthUnits = New Global.System.Data.DataColumn("A_WavelengthUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_WavelengthUnits)
            Me.columnA_Yield = New Global.System.Data.DataColumn("A_Yield", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Yield)
            Me.columnA_PPC_AliquotAmount = New Global.System.Data.DataColumn("A_PPC_AliquotAmount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_AliquotAmount)
            Me.columnA_PPC_AliquotAmountUnits = New Global.System.Data.DataColumn("A_PPC_AliquotAmountUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_AliquotAmountUnits)
            Me.columnA_PPC_Analyst = New Global.System.Data.DataColumn("A_PPC_Analyst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_Analyst)
            Me.columnA_PPC_BottleID = New Global.System.Data.DataColumn("A_PPC_BottleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_BottleID)
            Me.columnA_PPC_CleanedUpDate = New Global.System.Data.DataColumn("A_PPC_CleanedUpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_CleanedUpDate)
            Me.columnA_PPC_CleanupBatch = New Global.System.Data.DataColumn("A_PPC_CleanupBatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_CleanupBatch)
            Me.columnA_PPC_CleanupType = New Global.System.Data.DataColumn("A_PPC_CleanupType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_CleanupType)
            Me.columnA_PPC_ClientMethodCode = New Global.System.Data.DataColumn("A_PPC_ClientMethodCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_ClientMethodCode)
            Me.columnA_PPC_ClientMethodID = New Global.System.Data.DataColumn("A_PPC_ClientMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_ClientMethodID)
            Me.columnA_PPC_ClientMethodModificationDescription = New Global.System.Data.DataColumn("A_PPC_ClientMethodModificationDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_ClientMethodModificationDescription)
            Me.columnA_PPC_ClientMethodModificationID = New Global.System.Data.DataColumn("A_PPC_ClientMethodModificationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_ClientMethodModificationID)
            Me.columnA_PPC_ClientMethodName = New Global.System.Data.DataColumn("A_PPC_ClientMethodName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_ClientMethodName)
            Me.columnA_PPC_ClientMethodSource = New Global.System.Data.DataColumn("A_PPC_ClientMethodSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_ClientMethodSource)
            Me.columnA_PPC_ClientMethodVersion = New Global.System.Data.DataColumn("A_PPC_ClientMethodVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_ClientMethodVersion)
            Me.columnA_PPC_Comment = New Global.System.Data.DataColumn("A_PPC_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_Comment)
            Me.columnA_PPC_Efficiency = New Global.System.Data.DataColumn("A_PPC_Efficiency", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_Efficiency)
            Me.columnA_PPC_FinalAmount = New Global.System.Data.DataColumn("A_PPC_FinalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_FinalAmount)
            Me.columnA_PPC_FinalAmountUnits = New Global.System.Data.DataColumn("A_PPC_FinalAmountUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_FinalAmountUnits)
            Me.columnA_PPC_InitialAmount = New Global.System.Data.DataColumn("A_PPC_InitialAmount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_InitialAmount)
            Me.columnA_PPC_InitialAmountUnits = New Global.System.Data.DataColumn("A_PPC_InitialAmountUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_InitialAmountUnits)
            Me.columnA_PPC_LabID = New Global.System.Data.DataColumn("A_PPC_LabID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_LabID)
            Me.columnA_PPC_LabMethodID = New Global.System.Data.DataColumn("A_PPC_LabMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_LabMethodID)
            Me.columnA_PPC_LabMethodName = New Global.System.Data.DataColumn("A_PPC_LabMethodName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_LabMethodName)
            Me.columnA_PPC_LabName = New Global.System.Data.DataColumn("A_PPC_LabName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_LabName)
            Me.columnA_PPC_LotNumber = New Global.System.Data.DataColumn("A_PPC_LotNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_LotNumber)
            Me.columnA_PPC_MethodCode = New Global.System.Data.DataColumn("A_PPC_MethodCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_MethodCode)
            Me.columnA_PPC_MethodID = New Global.System.Data.DataColumn("A_PPC_MethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_MethodID)
            Me.columnA_PPC_MethodModificationDescription = New Global.System.Data.DataColumn("A_PPC_MethodModificationDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_MethodModificationDescription)
            Me.columnA_PPC_MethodModificationID = New Global.System.Data.DataColumn("A_PPC_MethodModificationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_MethodModificationID)
            Me.columnA_PPC_MethodName = New Global.System.Data.DataColumn("A_PPC_MethodName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_MethodName)
            Me.columnA_PPC_MethodSource = New Global.System.Data.DataColumn("A_PPC_MethodSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_MethodSource)
            Me.columnA_PPC_MethodVersion = New Global.System.Data.DataColumn("A_PPC_MethodVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_MethodVersion)
            Me.columnA_PPC_PreparationPlusCleanupType = New Global.System.Data.DataColumn("A_PPC_PreparationPlusCleanupType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_PreparationPlusCleanupType)
            Me.columnA_PPC_PreparationType = New Global.System.Data.DataColumn("A_PPC_PreparationType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_PreparationType)
            Me.columnA_PPC_PreparedDate = New Global.System.Data.DataColumn("A_PPC_PreparedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_PreparedDate)
            Me.columnA_PPC_PreparationBatch = New Global.System.Data.DataColumn("A_PPC_PreparationBatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_PreparationBatch)
            Me.columnA_PPC_ProcedureID = New Global.System.Data.DataColumn("A_PPC_ProcedureID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_ProcedureID)
            Me.columnA_PPC_ProcedureName = New Global.System.Data.DataColumn("A_PPC_ProcedureName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_ProcedureName)
            Me.columnA_PPC_SampleAmount = New Global.System.Data.DataColumn("A_PPC_SampleAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_SampleAmount)
            Me.columnA_PPC_SampleAmountUnits = New Global.System.Data.DataColumn("A_PPC_SampleAmountUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_SampleAmountUnits)
            Me.columnA_PPC_Solvent = New Global.System.Data.DataColumn("A_PPC_Solvent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_Solvent)
            Me.columnA_PPC_C_CharacteristicType = New Global.System.Data.DataColumn("A_PPC_C_CharacteristicType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_C_CharacteristicType)
            Me.columnA_PPC_C_CharacteristicValue = New Global.System.Data.DataColumn("A_PPC_C_CharacteristicValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_C_CharacteristicValue)
            Me.columnA_PPC_C_CharacteristicUnits = New Global.System.Data.DataColumn("A_PPC_C_CharacteristicUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_C_CharacteristicUnits)
            Me.columnA_PPC_C_CharacteristicComment = New Global.System.Data.DataColumn("A_PPC_C_CharacteristicComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_PPC_C_CharacteristicComment)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_PrepPlusCleanCharacteristics", New Global.System.Data.DataColumn() {Me.columnClientMethodID, Me.columnClientSampleID, Me.columnFiltered, Me.columnA_ClientMethodID, Me.columnA_AnalysisType, Me.columnA_AnalyzedDate, Me.columnA_PPC_ClientMethodID, Me.columnA_PPC_C_CharacteristicType}, false))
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
            Me.columnA_AliquotAmountUnits.MaxLength = 15
            Me.columnA_AnalysisBatch.MaxLength = 20
            Me.columnA_AnalysisBatchEnd.MaxLength = 20
            Me.columnA_AnalysisDuration.MaxLength = 20
            Me.columnA_AnalysisDurationUnits.MaxLength = 15
            Me.columnA_AnalysisGroupID.MaxLength = 60
            Me.columnA_AnalysisType.AllowDBNull = false
            Me.columnA_AnalysisType.MaxLength = 30
            Me.columnA_Analyst.MaxLength = 50
            Me.columnA_AnalyzedAmount.MaxLength = 14
            Me.columnA_AnalyzedAmountUnits.MaxLength = 15
            Me.columnA_AnalyzedDate.AllowDBNull = false
            Me.columnA_BackgroundCorrection.MaxLength = 3
            Me.columnA_BackgroundRawData.MaxLength = 3
            Me.columnA_BackgroundType.MaxLength = 20
            Me.columnA_BottleID.MaxLength = 30
            Me.columnA_ClientAnalysisID.MaxLength = 60
            Me.columnA_ClientMethodCode.MaxLength = 20
            Me.columnA_ClientMethodID.AllowDBNull = false
            Me.columnA_ClientMethodID.MaxLength = 20
            Me.columnA_ClientMethodModificationDescription.MaxLength = 60
            Me.columnA_ClientMethodModificationID.MaxLength = 60
            Me.columnA_ClientMethodName.MaxLength = 255
            Me.columnA_ClientMethodSource.MaxLength = 60
            Me.columnA_ClientMethodVersion.MaxLength = 60
            Me.columnA_Column.MaxLength = 2
            Me.columnA_ColumnInternalDiameterUnits.MaxLength = 15
            Me.columnA_ColumnLengthUnits.MaxLength = 15
            Me.columnA_Comment.MaxLength = 60
            Me.columnA_ConfirmationAnalysisID.MaxLength = 60
            Me.columnA_CountsUncertaintyDetermination.MaxLength = 60
            Me.columnA_CountsUncertaintyIntervalType.MaxLength = 20
            Me.columnA_CountsUncertaintyType.MaxLength = 10
            Me.columnA_CountsUnits.MaxLength = 20
            Me.columnA_DetectorID.MaxLength = 60
            Me.columnA_DetectorType.MaxLength = 60
            Me.columnA_HeatedPurge.MaxLength = 3
            Me.columnA_Inclusion.MaxLength = 3
            Me.columnA_InjectionVolumeUnits.MaxLength = 15
            Me.columnA_InstrumentID.MaxLength = 60
            Me.columnA_InterelementCorrection.MaxLength = 20
            Me.columnA_LabAnalysisID.AllowDBNull = false
            Me.columnA_LabAnalysisID.MaxLength = 20
            Me.columnA_LabFileID.MaxLength = 60
            Me.columnA_LabID.AllowDBNull = false
            Me.columnA_LabID.MaxLength = 20
            Me.columnA_LabMethodID.MaxLength = 20
            Me.columnA_LabMethodName.MaxLength = 20
            Me.columnA_LabName.MaxLength = 255
            Me.columnA_MethodCode.MaxLength = 20
            Me.columnA_MethodID.MaxLength = 20
            Me.columnA_MethodModificationDescription.MaxLength = 60
            Me.columnA_MethodModificationID.MaxLength = 60
            Me.columnA_MethodName.MaxLength = 255
            Me.columnA_MethodSource.MaxLength = 60
            Me.columnA_MethodType.MaxLength = 60
            Me.columnA_MethodVersion.MaxLength = 60
            Me.columnA_OriginalLabAnalysisID.MaxLength = 60
            Me.columnA_PreparationBatch.MaxLength = 60
            Me.columnA_ProcedureID.MaxLength = 60
            Me.columnA_ProcedureName.MaxLength = 60
            Me.columnA_ResultBasis.MaxLength = 10
            Me.columnA_RunBatch.MaxLength = 10
            Me.columnA_SampleAmountUnits.MaxLength = 15
            Me.columnA_Temperature.MaxLength = 20
            Me.columnA_TemperatureUnits.MaxLength = 15
            Me.columnA_WavelengthUnits.MaxLength = 15
            Me.columnA_PPC_AliquotAmountUnits.MaxLength = 15
            Me.columnA_PPC_Analyst.MaxLength = 50
            Me.columnA_PPC_BottleID.MaxLength = 30
            Me.columnA_PPC_CleanupBatch.MaxLength = 60
            Me.columnA_PPC_CleanupType.MaxLength = 15
            Me.columnA_PPC_ClientMethodCode.MaxLength = 20
            Me.columnA_PPC_ClientMethodID.AllowDBNull = false
            Me.columnA_PPC_ClientMethodID.MaxLength = 20
            Me.columnA_PPC_ClientMethodModificationDescription.MaxLength = 60
            Me.columnA_PPC_ClientMethodModificationID.MaxLength = 60
            Me.columnA_PPC_ClientMethodName.MaxLength = 255
            Me.columnA_PPC_ClientMethodSource.MaxLength = 60
            Me.columnA_PPC_ClientMethodVersion.MaxLength = 60
            Me.columnA_PPC_Comment.MaxLength = 60
            Me.columnA_PPC_FinalAmountUnits.MaxLength = 15
            Me.columnA_PPC_InitialAmountUnits.MaxLength = 15
            Me.columnA_PPC_LabID.AllowDBNull = false
            Me.columnA_PPC_LabID.MaxLength = 20
            Me.columnA_PPC_LabMethodID.MaxLength = 20
            Me.columnA_PPC_LabMethodName.MaxLength = 20
            Me.columnA_PPC_LabName.MaxLength = 255
            Me.columnA_PPC_LotNumber.MaxLength = 60
            Me.columnA_PPC_MethodCode.MaxLength = 20
            Me.columnA_PPC_MethodID.MaxLength = 20
            Me.columnA_PPC_MethodModificationDescription.MaxLength = 60
            Me.columnA_PPC_MethodModificationID.MaxLength = 60
            Me.columnA_PPC_MethodName.MaxLength = 255
            Me.columnA_PPC_MethodSource.MaxLength = 60
            Me.columnA_PPC_MethodVersion.MaxLength = 60
            Me.columnA_PPC_PreparationPlusCleanupType.MaxLength = 15
            Me.columnA_PPC_PreparationType.MaxLength = 60
            Me.columnA_PPC_PreparationBatch.MaxLength = 60
            Me.columnA_PPC_ProcedureID.MaxLength = 60
            Me.columnA_PPC_ProcedureName.MaxLength = 60
            Me.columnA_PPC_SampleAmount.MaxLength = 20
            Me.columnA_PPC_SampleAmountUnits.MaxLength = 15
            Me.columnA_PPC_Solvent.MaxLength = 60
            Me.columnA_PPC_C_CharacteristicType.AllowDBNull = false
            Me.columnA_PPC_C_CharacteristicValue.MaxLength = 20
            Me.columnA_PPC_C_CharacteristicUnits.MaxLength = 15
            Me.columnA_PPC_C_CharacteristicComment.MaxLength = 255
        End Sub
        
    End Class
    
End Class
