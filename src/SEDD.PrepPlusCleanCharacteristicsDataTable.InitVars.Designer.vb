Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PrepPlusCleanCharacteristicsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddPrepPlusCleanCharacteristicsRow( _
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
                    ByVal A_PPC_AliquotAmount As Double,  _
                    ByVal A_PPC_AliquotAmountUnits As String,  _
                    ByVal A_PPC_Analyst As String,  _
                    ByVal A_PPC_BottleID As String,  _
                    ByVal A_PPC_CleanedUpDate As Date,  _
                    ByVal A_PPC_CleanupBatch As String,  _
                    ByVal A_PPC_CleanupType As String,  _
                    ByVal A_PPC_ClientMethodCode As String,  _
                    ByVal A_PPC_ClientMethodID As String,  _
                    ByVal A_PPC_ClientMethodModificationDescription As String,  _
                    ByVal A_PPC_ClientMethodModificationID As String,  _
                    ByVal A_PPC_ClientMethodName As String,  _
                    ByVal A_PPC_ClientMethodSource As String,  _
                    ByVal A_PPC_ClientMethodVersion As String,  _
                    ByVal A_PPC_Comment As String,  _
                    ByVal A_PPC_Efficiency As Double,  _
                    ByVal A_PPC_FinalAmount As Decimal,  _
                    ByVal A_PPC_FinalAmountUnits As String,  _
                    ByVal A_PPC_InitialAmount As Double,  _
                    ByVal A_PPC_InitialAmountUnits As String,  _
                    ByVal A_PPC_LabID As String,  _
                    ByVal A_PPC_LabMethodID As String,  _
                    ByVal A_PPC_LabMethodName As String,  _
                    ByVal A_PPC_LabName As String,  _
                    ByVal A_PPC_LotNumber As String,  _
                    ByVal A_PPC_MethodCode As String,  _
                    ByVal A_PPC_MethodID As String,  _
                    ByVal A_PPC_MethodModificationDescription As String,  _
                    ByVal A_PPC_MethodModificationID As String,  _
                    ByVal A_PPC_MethodName As String,  _
                    ByVal A_PPC_MethodSource As String,  _
                    ByVal A_PPC_MethodVersion As String,  _
                    ByVal A_PPC_PreparationPlusCleanupType As String,  _
                    ByVal A_PPC_PreparationType As String,  _
                    ByVal A_PPC_PreparedDate As Date,  _
                    ByVal A_PPC_PreparationBatch As String,  _
                    ByVal A_PPC_ProcedureID As String,  _
                    ByVal A_PPC_ProcedureName As String,  _
                    ByVal A_PPC_SampleAmount As String,  _
                    ByVal A_PPC_SampleAmountUnits As String,  _
                    ByVal A_PPC_Solvent As String,  _
                    ByVal A_PPC_C_CharacteristicType As String,  _
                    ByVal A_PPC_C_CharacteristicValue As String,  _
                    ByVal A_PPC_C_CharacteristicUnits As String,  _
                    ByVal A_PPC_C_CharacteristicComment As String) As PrepPlusCleanCharacteristicsRow
            Dim rowPrepPlusCleanCharacteristicsRow As PrepPlusCleanCharacteristicsRow = CType(Me.NewRow,PrepPlusCleanCharacteristicsRow)
            Dim columnValuesArray() As Object = New Object() {Bottles, BottleType, ClientID, ClientMethodCategory, ClientMethodCode, ClientMethodID, ClientMethodModificationDescription, ClientMethodModificationID, ClientMethodName, ClientMethodSource, ClientMethodType, ClientMethodVersion, ClientName, ClientSampleID, CollectedDate, CollectedEndDate, Comment, Composite, CoolerID, CustodyID, EquipmentBatch, Filtered, LabContract, LabContractModificationDescription, LabContractModificationID, LabID, LabMethodID, LabMethodName, LabName, LabReceiptDate, LabReportingBatch, LabSampleID, LocationID, LocationName, MatrixID, MatrixMedium, MethodBatch, MethodCategory, MethodCode, MethodID, MethodLevel, MethodModificationDescription, MethodModificationID, MethodName, MethodSource, MethodType, MethodVersion, OriginalClientSampleID, OriginalLabSampleID, PhaseAnalyzed, Preservative, ProjectID, ProjectName, QCCategory, QCLinkage, QCType, Quarantine, SamplingBatch, ShippingBatch, SiteID, SiteName, StorageBatch, A_AliquotAmount, A_AliquotAmountUnits, A_AnalysisBatch, A_AnalysisBatchEnd, A_AnalysisDuration, A_AnalysisDurationUnits, A_AnalysisGroupID, A_AnalysisType, A_Analyst, A_AnalyzedAmount, A_AnalyzedAmountUnits, A_AnalyzedDate, A_BackgroundCorrection, A_BackgroundRawData, A_BackgroundType, A_BottleID, A_ClientAnalysisID, A_ClientMethodCode, A_ClientMethodID, A_ClientMethodModificationDescription, A_ClientMethodModificationID, A_ClientMethodName, A_ClientMethodSource, A_ClientMethodVersion, A_Column, A_ColumnInternalDiameter, A_ColumnInternalDiameterUnits, A_ColumnLength, A_ColumnLengthUnits, A_Comment, A_ConfirmationAnalysisID, A_Counts, A_CountsUncertainty, A_CountsUncertaintyConfidenceLevel, A_CountsUncertaintyDetermination, A_CountsUncertaintyIntervalType, A_CountsUncertaintyLimitHigh, A_CountsUncertaintyLimitLow, A_CountsUncertaintyType, A_CountsUnits, A_DetectorID, A_DetectorType, A_DilutionFactor, A_Efficiency, A_HeatedPurge, A_Inclusion, A_InjectionVolume, A_InjectionVolumeUnits, A_InstrumentID, A_InterelementCorrection, A_LabAnalysisID, A_LabFileID, A_LabID, A_LabMethodID, A_LabMethodName, A_LabName, A_MethodCode, A_MethodID, A_MethodModificationDescription, A_MethodModificationID, A_MethodName, A_MethodSource, A_MethodType, A_MethodVersion, A_OriginalLabAnalysisID, A_PreparationBatch, A_ProcedureID, A_ProcedureName, A_ReferenceDate, A_ResultBasis, A_RunBatch, A_SampleAmount, A_SampleAmountUnits, A_Temperature, A_TemperatureUnits, A_Wavelength, A_WavelengthUnits, A_Yield, A_PPC_AliquotAmount, A_PPC_AliquotAmountUnits, A_PPC_Analyst, A_PPC_BottleID, A_PPC_CleanedUpDate, A_PPC_CleanupBatch, A_PPC_CleanupType, A_PPC_ClientMethodCode, A_PPC_ClientMethodID, A_PPC_ClientMethodModificationDescription, A_PPC_ClientMethodModificationID, A_PPC_ClientMethodName, A_PPC_ClientMethodSource, A_PPC_ClientMethodVersion, A_PPC_Comment, A_PPC_Efficiency, A_PPC_FinalAmount, A_PPC_FinalAmountUnits, A_PPC_InitialAmount, A_PPC_InitialAmountUnits, A_PPC_LabID, A_PPC_LabMethodID, A_PPC_LabMethodName, A_PPC_LabName, A_PPC_LotNumber, A_PPC_MethodCode, A_PPC_MethodID, A_PPC_MethodModificationDescription, A_PPC_MethodModificationID, A_PPC_MethodName, A_PPC_MethodSource, A_PPC_MethodVersion, A_PPC_PreparationPlusCleanupType, A_PPC_PreparationType, A_PPC_PreparedDate, A_PPC_PreparationBatch, A_PPC_ProcedureID, A_PPC_ProcedureName, A_PPC_SampleAmount, A_PPC_SampleAmountUnits, A_PPC_Solvent, A_PPC_C_CharacteristicType, A_PPC_C_CharacteristicValue, A_PPC_C_CharacteristicUnits, A_PPC_C_CharacteristicComment}
            rowPrepPlusCleanCharacteristicsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPrepPlusCleanCharacteristicsRow)
            Return rowPrepPlusCleanCharacteristicsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PrepPlusCleanCharacteristicsDataTable = CType(MyBase.Clone,PrepPlusCleanCharacteristicsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PrepPlusCleanCharacteristicsDataTable()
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
            Me.columnA_AliquotAmount = MyBase.Columns("A_AliquotAmount")
            Me.columnA_AliquotAmountUnits = MyBase.Columns("A_AliquotAmountUnits")
            Me.columnA_AnalysisBatch = MyBase.Columns("A_AnalysisBatch")
            Me.columnA_AnalysisBatchEnd = MyBase.Columns("A_AnalysisBatchEnd")
            Me.columnA_AnalysisDuration = MyBase.Columns("A_AnalysisDuration")
            Me.columnA_AnalysisDurationUnits = MyBase.Columns("A_AnalysisDurationUnits")
            Me.columnA_AnalysisGroupID = MyBase.Columns("A_AnalysisGroupID")
            Me.columnA_AnalysisType = MyBase.Columns("A_AnalysisType")
            Me.columnA_Analyst = MyBase.Columns("A_Analyst")
            Me.columnA_AnalyzedAmount = MyBase.Columns("A_AnalyzedAmount")
            Me.columnA_AnalyzedAmountUnits = MyBase.Columns("A_AnalyzedAmountUnits")
            Me.columnA_AnalyzedDate = MyBase.Columns("A_AnalyzedDate")
            Me.columnA_BackgroundCorrection = MyBase.Columns("A_BackgroundCorrection")
            Me.columnA_BackgroundRawData = MyBase.Columns("A_BackgroundRawData")
            Me.columnA_BackgroundType = MyBase.Columns("A_BackgroundType")
            Me.columnA_BottleID = MyBase.Columns("A_BottleID")
            Me.columnA_ClientAnalysisID = MyBase.Columns("A_ClientAnalysisID")
            Me.columnA_ClientMethodCode = MyBase.Columns("A_ClientMethodCode")
            Me.columnA_ClientMethodID = MyBase.Columns("A_ClientMethodID")
            Me.columnA_ClientMethodModificationDescription = MyBase.Columns("A_ClientMethodModificationDescription")
            Me.columnA_ClientMethodModificationID = MyBase.Columns("A_ClientMethodModificationID")
            Me.columnA_ClientMethodName = MyBase.Columns("A_ClientMethodName")
            Me.columnA_ClientMethodSource = MyBase.Columns("A_ClientMethodSource")
            Me.columnA_ClientMethodVersion = MyBase.Columns("A_ClientMethodVersion")
            Me.columnA_Column = MyBase.Columns("A_Column")
            Me.columnA_ColumnInternalDiameter = MyBase.Columns("A_ColumnInternalDiameter")
            Me.columnA_ColumnInternalDiameterUnits = MyBase.Columns("A_ColumnInternalDiameterUnits")
            Me.columnA_ColumnLength = MyBase.Columns("A_ColumnLength")
            Me.columnA_ColumnLengthUnits = MyBase.Columns("A_ColumnLengthUnits")
            Me.columnA_Comment = MyBase.Columns("A_Comment")
            Me.columnA_ConfirmationAnalysisID = MyBase.Columns("A_ConfirmationAnalysisID")
            Me.columnA_Counts = MyBase.Columns("A_Counts")
            Me.columnA_CountsUncertainty = MyBase.Columns("A_CountsUncertainty")
            Me.columnA_CountsUncertaintyConfidenceLevel = MyBase.Columns("A_CountsUncertaintyConfidenceLevel")
            Me.columnA_CountsUncertaintyDetermination = MyBase.Columns("A_CountsUncertaintyDetermination")
            Me.columnA_CountsUncertaintyIntervalType = MyBase.Columns("A_CountsUncertaintyIntervalType")
            Me.columnA_CountsUncertaintyLimitHigh = MyBase.Columns("A_CountsUncertaintyLimitHigh")
            Me.columnA_CountsUncertaintyLimitLow = MyBase.Columns("A_CountsUncertaintyLimitLow")
            Me.columnA_CountsUncertaintyType = MyBase.Columns("A_CountsUncertaintyType")
            Me.columnA_CountsUnits = MyBase.Columns("A_CountsUnits")
            Me.columnA_DetectorID = MyBase.Columns("A_DetectorID")
            Me.columnA_DetectorType = MyBase.Columns("A_DetectorType")
            Me.columnA_DilutionFactor = MyBase.Columns("A_DilutionFactor")
            Me.columnA_Efficiency = MyBase.Columns("A_Efficiency")
            Me.columnA_HeatedPurge = MyBase.Columns("A_HeatedPurge")
            Me.columnA_Inclusion = MyBase.Columns("A_Inclusion")
            Me.columnA_InjectionVolume = MyBase.Columns("A_InjectionVolume")
            Me.columnA_InjectionVolumeUnits = MyBase.Columns("A_InjectionVolumeUnits")
            Me.columnA_InstrumentID = MyBase.Columns("A_InstrumentID")
            Me.columnA_InterelementCorrection = MyBase.Columns("A_InterelementCorrection")
            Me.columnA_LabAnalysisID = MyBase.Columns("A_LabAnalysisID")
            Me.columnA_LabFileID = MyBase.Columns("A_LabFileID")
            Me.columnA_LabID = MyBase.Columns("A_LabID")
            Me.columnA_LabMethodID = MyBase.Columns("A_LabMethodID")
            Me.columnA_LabMethodName = MyBase.Columns("A_LabMethodName")
            Me.columnA_LabName = MyBase.Columns("A_LabName")
            Me.columnA_MethodCode = MyBase.Columns("A_MethodCode")
            Me.columnA_MethodID = MyBase.Columns("A_MethodID")
            Me.columnA_MethodModificationDescription = MyBase.Columns("A_MethodModificationDescription")
            Me.columnA_MethodModificationID = MyBase.Columns("A_MethodModificationID")
            Me.columnA_MethodName = MyBase.Columns("A_MethodName")
            Me.columnA_MethodSource = MyBase.Columns("A_MethodSource")
            Me.columnA_MethodType = MyBase.Columns("A_MethodType")
            Me.columnA_MethodVersion = MyBase.Columns("A_MethodVersion")
            Me.columnA_OriginalLabAnalysisID = MyBase.Columns("A_OriginalLabAnalysisID")
            Me.columnA_PreparationBatch = MyBase.Columns("A_PreparationBatch")
            Me.columnA_ProcedureID = MyBase.Columns("A_ProcedureID")
            Me.columnA_ProcedureName = MyBase.Columns("A_ProcedureName")
            Me.columnA_ReferenceDate = MyBase.Columns("A_ReferenceDate")
            Me.columnA_ResultBasis = MyBase.Columns("A_ResultBasis")
            Me.columnA_RunBatch = MyBase.Columns("A_RunBatch")
            Me.columnA_SampleAmount = MyBase.Columns("A_SampleAmount")
            Me.columnA_SampleAmountUnits = MyBase.Columns("A_SampleAmountUnits")
            Me.columnA_Temperature = MyBase.Columns("A_Temperature")
            Me.columnA_TemperatureUnits = MyBase.Columns("A_TemperatureUnits")
            Me.columnA_Wavelength = MyBase.Columns("A_Wavelength")
            Me.columnA_WavelengthUnits = MyBase.Columns("A_WavelengthUnits")
            Me.columnA_Yield = MyBase.Columns("A_Yield")
            Me.columnA_PPC_AliquotAmount = MyBase.Columns("A_PPC_AliquotAmount")
            Me.columnA_PPC_AliquotAmountUnits = MyBase.Columns("A_PPC_AliquotAmountUnits")
            Me.columnA_PPC_Analyst = MyBase.Columns("A_PPC_Analyst")
            Me.columnA_PPC_BottleID = MyBase.Columns("A_PPC_BottleID")
            Me.columnA_PPC_CleanedUpDate = MyBase.Columns("A_PPC_CleanedUpDate")
            Me.columnA_PPC_CleanupBatch = MyBase.Columns("A_PPC_CleanupBatch")
            Me.columnA_PPC_CleanupType = MyBase.Columns("A_PPC_CleanupType")
            Me.columnA_PPC_ClientMethodCode = MyBase.Columns("A_PPC_ClientMethodCode")
            Me.columnA_PPC_ClientMethodID = MyBase.Columns("A_PPC_ClientMethodID")
            Me.columnA_PPC_ClientMethodModificationDescription = MyBase.Columns("A_PPC_ClientMethodModificationDescription")
            Me.columnA_PPC_ClientMethodModificationID = MyBase.Columns("A_PPC_ClientMethodModificationID")
            Me.columnA_PPC_ClientMethodName = MyBase.Columns("A_PPC_ClientMethodName")
            Me.columnA_PPC_ClientMethodSource = MyBase.Columns("A_PPC_ClientMethodSource")
            Me.columnA_PPC_ClientMethodVersion = MyBase.Columns("A_PPC_ClientMethodVersion")
            Me.columnA_PPC_Comment = MyBase.Columns("A_PPC_Comment")
            Me.columnA_PPC_Efficiency = MyBase.Columns("A_PPC_Efficiency")
            Me.columnA_PPC_FinalAmount = MyBase.Columns("A_PPC_FinalAmount")
            Me.columnA_PPC_FinalAmountUnits = MyBase.Columns("A_PPC_FinalAmountUnits")
            Me.columnA_PPC_InitialAmount = MyBase.Columns("A_PPC_InitialAmount")
            Me.columnA_PPC_InitialAmountUnits = MyBase.Columns("A_PPC_InitialAmountUnits")
            Me.columnA_PPC_LabID = MyBase.Columns("A_PPC_LabID")
            Me.columnA_PPC_LabMethodID = MyBase.Columns("A_PPC_LabMethodID")
            Me.columnA_PPC_LabMethodName = MyBase.Columns("A_PPC_LabMethodName")
            Me.columnA_PPC_LabName = MyBase.Columns("A_PPC_LabName")
            Me.columnA_PPC_LotNumber = MyBase.Columns("A_PPC_LotNumber")
            Me.columnA_PPC_MethodCode = MyBase.Columns("A_PPC_MethodCode")
            Me.columnA_PPC_MethodID = MyBase.Columns("A_PPC_MethodID")
            Me.columnA_PPC_MethodModificationDescription = MyBase.Columns("A_PPC_MethodModificationDescription")
            Me.columnA_PPC_MethodModificationID = MyBase.Columns("A_PPC_MethodModificationID")
            Me.columnA_PPC_MethodName = MyBase.Columns("A_PPC_MethodName")
            Me.columnA_PPC_MethodSource = MyBase.Columns("A_PPC_MethodSource")
            Me.columnA_PPC_MethodVersion = MyBase.Columns("A_PPC_MethodVersion")
            Me.columnA_PPC_PreparationPlusCleanupType = MyBase.Columns("A_PPC_PreparationPlusCleanupType")
            Me.columnA_PPC_PreparationType = MyBase.Columns("A_PPC_PreparationType")
            Me.columnA_PPC_PreparedDate = MyBase.Columns("A_PPC_PreparedDate")
            Me.columnA_PPC_PreparationBatch = MyBase.Columns("A_PPC_PreparationBatch")
            Me.columnA_PPC_ProcedureID = MyBase.Columns("A_PPC_ProcedureID")
            Me.columnA_PPC_ProcedureName = MyBase.Columns("A_PPC_ProcedureName")
            Me.columnA_PPC_SampleAmount = MyBase.Columns("A_PPC_SampleAmount")
            Me.columnA_PPC_SampleAmountUnits = MyBase.Columns("A_PPC_SampleAmountUnits")
            Me.columnA_PPC_Solvent = MyBase.Columns("A_PPC_Solvent")
            Me.columnA_PPC_C_CharacteristicType = MyBase.Columns("A_PPC_C_CharacteristicType")
            Me.columnA_PPC_C_CharacteristicValue = MyBase.Columns("A_PPC_C_CharacteristicValue")
            Me.columnA_PPC_C_CharacteristicUnits = MyBase.Columns("A_PPC_C_CharacteristicUnits")
            Me.columnA_PPC_C_CharacteristicComment = MyBase.Columns("A_PPC_C_CharacteristicComment")
        End Sub
        
    End Class
    
End Class
