Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisGroupAnalytesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddAnalysisGroupAnalytesRow( _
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
                    ByVal AG_AnalysisGroupID As String,  _
                    ByVal AG_AnalysisType As String,  _
                    ByVal AG_Comment As String,  _
                    ByVal AG_A_AmountAdded As Decimal,  _
                    ByVal AG_A_AmountAddedUnits As String,  _
                    ByVal AG_A_AmountAddedLocation As String,  _
                    ByVal AG_A_AnalyteGroupID As String,  _
                    ByVal AG_A_AnalyteName As String,  _
                    ByVal AG_A_AnalyteNameContext As String,  _
                    ByVal AG_A_AnalyteType As String,  _
                    ByVal AG_A_BiasErrorRatio As Decimal,  _
                    ByVal AG_A_CalibrationBasis As String,  _
                    ByVal AG_A_CalibrationFactor As Decimal,  _
                    ByVal AG_A_CalibrationFactorUnits As String,  _
                    ByVal AG_A_CalibrationType As String,  _
                    ByVal AG_A_CASRegistryNumber As String,  _
                    ByVal AG_A_ClientAnalyteID As String,  _
                    ByVal AG_A_ClientAnalyteName As String,  _
                    ByVal AG_A_Coeffa0 As Decimal,  _
                    ByVal AG_A_Coeffa1 As Decimal,  _
                    ByVal AG_A_Coeffa2 As Decimal,  _
                    ByVal AG_A_Coeffa3 As Decimal,  _
                    ByVal AG_A_CoeffOfDetermination As Decimal,  _
                    ByVal AG_A_CoeffOfDeterminationLimitLow As Decimal,  _
                    ByVal AG_A_CoeffOfDeterminationLimitType As String,  _
                    ByVal AG_A_Comment As String,  _
                    ByVal AG_A_CorrelationCoeff As Decimal,  _
                    ByVal AG_A_CorrelationCoeffLimitLow As Decimal,  _
                    ByVal AG_A_CorrelationCoeffLimitType As String,  _
                    ByVal AG_A_Counts As Decimal,  _
                    ByVal AG_A_CountsUncertainty As Decimal,  _
                    ByVal AG_A_CountsUncertaintyConfidenceLevel As Decimal,  _
                    ByVal AG_A_CountsUncertaintyDetermination As String,  _
                    ByVal AG_A_CountsUncertaintyIntervalType As String,  _
                    ByVal AG_A_CountsUncertaintyLimitHigh As Double,  _
                    ByVal AG_A_CountsUncertaintyLimitLow As Double,  _
                    ByVal AG_A_CountsUncertaintyType As String,  _
                    ByVal AG_A_CountsUnits As String,  _
                    ByVal AG_A_DetectionLimit As String,  _
                    ByVal AG_A_DetectionLimitType As String,  _
                    ByVal AG_A_DetectionLimitUnits As String,  _
                    ByVal AG_A_DifferenceErrorRatio As Decimal,  _
                    ByVal AG_A_Efficiency As Decimal,  _
                    ByVal AG_A_ExpectedResult As Decimal,  _
                    ByVal AG_A_ExpectedResultUncertainty As Double,  _
                    ByVal AG_A_ExpectedResultUncertaintyConfidenceLevel As Double,  _
                    ByVal AG_A_ExpectedResultUncertaintyDetermination As String,  _
                    ByVal AG_A_ExpectedResultUncertaintyIntervalType As String,  _
                    ByVal AG_A_ExpectedResultUncertaintyLimitHigh As Double,  _
                    ByVal AG_A_ExpectedResultUncertaintyLimitLow As Double,  _
                    ByVal AG_A_ExpectedResultUncertaintyType As String,  _
                    ByVal AG_A_ExpectedResultUncertaintyUnits As String,  _
                    ByVal AG_A_ExpectedResultUnits As String,  _
                    ByVal AG_A_Inclusion As String,  _
                    ByVal AG_A_IntermediateResult As Decimal,  _
                    ByVal AG_A_IntermediateResultLimitHigh As Decimal,  _
                    ByVal AG_A_IntermediateResultLimitLow As Decimal,  _
                    ByVal AG_A_IntermediateResultLimitType As String,  _
                    ByVal AG_A_IntermediateResultUnits As String,  _
                    ByVal AG_A_LabAnalyteID As String,  _
                    ByVal AG_A_LabQualifiers As String,  _
                    ByVal AG_A_LotNumber As String,  _
                    ByVal AG_A_Mass As Decimal,  _
                    ByVal AG_A_MassLimitHigh As Decimal,  _
                    ByVal AG_A_MassLimitLow As Decimal,  _
                    ByVal AG_A_MassLimitType As String,  _
                    ByVal AG_A_MassUnits As String,  _
                    ByVal AG_A_MeanCalibrationFactor As Decimal,  _
                    ByVal AG_A_MeanCalibrationFactorUnits As String,  _
                    ByVal AG_A_MeanRRF As Decimal,  _
                    ByVal AG_A_MeanRRFLimitLow As Decimal,  _
                    ByVal AG_A_MeanRRFLimitType As String,  _
                    ByVal AG_A_PeakID As String,  _
                    ByVal AG_A_PercentBreakdown As Decimal,  _
                    ByVal AG_A_PercentBreakdownLimitHigh As Decimal,  _
                    ByVal AG_A_PercentBreakdownLimitType As String,  _
                    ByVal AG_A_PercentDifference As Decimal,  _
                    ByVal AG_A_PercentDifferenceLimitHigh As Decimal,  _
                    ByVal AG_A_PercentDifferenceLimitLow As Decimal,  _
                    ByVal AG_A_PercentDifferenceLimitType As String,  _
                    ByVal AG_A_PercentMatch As Decimal,  _
                    ByVal AG_A_PercentRecovery As String,  _
                    ByVal AG_A_PercentRecoveryLimitHigh As String,  _
                    ByVal AG_A_PercentRecoveryLimitLow As String,  _
                    ByVal AG_A_PercentRecoveryLimitType As String,  _
                    ByVal AG_A_PercentRecoveryType As String,  _
                    ByVal AG_A_PercentRSD As Decimal,  _
                    ByVal AG_A_PercentRSDLimitHigh As Decimal,  _
                    ByVal AG_A_PercentRSDLimitLow As Decimal,  _
                    ByVal AG_A_PercentRSDLimitType As String,  _
                    ByVal AG_A_QuantitationBasis As String,  _
                    ByVal AG_A_QuantitationLimit As String,  _
                    ByVal AG_A_QuantitationLimitType As String,  _
                    ByVal AG_A_QuantitationLimitUnits As String,  _
                    ByVal AG_A_ReportingLimit As String,  _
                    ByVal AG_A_ReportingLimitType As String,  _
                    ByVal AG_A_ReportingLimitUnits As String,  _
                    ByVal AG_A_Response As Decimal,  _
                    ByVal AG_A_ResponseLimitHigh As Decimal,  _
                    ByVal AG_A_ResponseLimitLow As Decimal,  _
                    ByVal AG_A_ResponseLimitType As String,  _
                    ByVal AG_A_ResponseUnits As String,  _
                    ByVal AG_A_Result As String,  _
                    ByVal AG_A_ResultLimitHigh As Decimal,  _
                    ByVal AG_A_ResultLimitLow As Decimal,  _
                    ByVal AG_A_ResultLimitType As String,  _
                    ByVal AG_A_ResultType As String,  _
                    ByVal AG_A_ResultUncertainty As String,  _
                    ByVal AG_A_ResultUncertaintyConfidenceLevel As Decimal,  _
                    ByVal AG_A_ResultUncertaintyDetermination As String,  _
                    ByVal AG_A_ResultUncertaintyIntervalType As String,  _
                    ByVal AG_A_ResultUncertaintyLimitHigh As Decimal,  _
                    ByVal AG_A_ResultUncertaintyLimitLow As Decimal,  _
                    ByVal AG_A_ResultUncertaintyType As String,  _
                    ByVal AG_A_ResultUncertaintyUnits As String,  _
                    ByVal AG_A_ResultUnits As String,  _
                    ByVal AG_A_RPD As Decimal,  _
                    ByVal AG_A_RPDLimitHigh As Decimal,  _
                    ByVal AG_A_RPDLimitType As String,  _
                    ByVal AG_A_RPDType As String,  _
                    ByVal AG_A_RRF As Decimal,  _
                    ByVal AG_A_RRFLimitLow As Decimal,  _
                    ByVal AG_A_RRFLimitType As String,  _
                    ByVal AG_A_StandardConcentration As Decimal,  _
                    ByVal AG_A_StandardConcentrationUnits As String,  _
                    ByVal AG_A_StandardDeviation As Decimal,  _
                    ByVal AG_A_StandardDeviationUnits As String,  _
                    ByVal AG_A_StandardFinalAmount As Decimal,  _
                    ByVal AG_A_StandardFinalAmountUnits As String,  _
                    ByVal AG_A_StandardID As String,  _
                    ByVal AG_A_StandardSource As String,  _
                    ByVal AG_A_TailingFactor As Decimal,  _
                    ByVal AG_A_TailingFactorLimitHigh As Decimal,  _
                    ByVal AG_A_TailingFactorLimitType As String,  _
                    ByVal AG_A_Wavelength As String,  _
                    ByVal AG_A_WavelengthUnits As String,  _
                    ByVal AG_A_WeightingFactor As String,  _
                    ByVal AG_A_Peak As String) As AnalysisGroupAnalytesRow
            Dim rowAnalysisGroupAnalytesRow As AnalysisGroupAnalytesRow = CType(Me.NewRow,AnalysisGroupAnalytesRow)
            Dim columnValuesArray() As Object = New Object() {Bottles, BottleType, ClientID, ClientMethodCategory, ClientMethodCode, ClientMethodID, ClientMethodModificationDescription, ClientMethodModificationID, ClientMethodName, ClientMethodSource, ClientMethodType, ClientMethodVersion, ClientName, ClientSampleID, CollectedDate, CollectedEndDate, Comment, Composite, CoolerID, CustodyID, EquipmentBatch, Filtered, LabContract, LabContractModificationDescription, LabContractModificationID, LabID, LabMethodID, LabMethodName, LabName, LabReceiptDate, LabReportingBatch, LabSampleID, LocationID, LocationName, MatrixID, MatrixMedium, MethodBatch, MethodCategory, MethodCode, MethodID, MethodLevel, MethodModificationDescription, MethodModificationID, MethodName, MethodSource, MethodType, MethodVersion, OriginalClientSampleID, OriginalLabSampleID, PhaseAnalyzed, Preservative, ProjectID, ProjectName, QCCategory, QCLinkage, QCType, Quarantine, SamplingBatch, ShippingBatch, SiteID, SiteName, StorageBatch, AG_AnalysisGroupID, AG_AnalysisType, AG_Comment, AG_A_AmountAdded, AG_A_AmountAddedUnits, AG_A_AmountAddedLocation, AG_A_AnalyteGroupID, AG_A_AnalyteName, AG_A_AnalyteNameContext, AG_A_AnalyteType, AG_A_BiasErrorRatio, AG_A_CalibrationBasis, AG_A_CalibrationFactor, AG_A_CalibrationFactorUnits, AG_A_CalibrationType, AG_A_CASRegistryNumber, AG_A_ClientAnalyteID, AG_A_ClientAnalyteName, AG_A_Coeffa0, AG_A_Coeffa1, AG_A_Coeffa2, AG_A_Coeffa3, AG_A_CoeffOfDetermination, AG_A_CoeffOfDeterminationLimitLow, AG_A_CoeffOfDeterminationLimitType, AG_A_Comment, AG_A_CorrelationCoeff, AG_A_CorrelationCoeffLimitLow, AG_A_CorrelationCoeffLimitType, AG_A_Counts, AG_A_CountsUncertainty, AG_A_CountsUncertaintyConfidenceLevel, AG_A_CountsUncertaintyDetermination, AG_A_CountsUncertaintyIntervalType, AG_A_CountsUncertaintyLimitHigh, AG_A_CountsUncertaintyLimitLow, AG_A_CountsUncertaintyType, AG_A_CountsUnits, AG_A_DetectionLimit, AG_A_DetectionLimitType, AG_A_DetectionLimitUnits, AG_A_DifferenceErrorRatio, AG_A_Efficiency, AG_A_ExpectedResult, AG_A_ExpectedResultUncertainty, AG_A_ExpectedResultUncertaintyConfidenceLevel, AG_A_ExpectedResultUncertaintyDetermination, AG_A_ExpectedResultUncertaintyIntervalType, AG_A_ExpectedResultUncertaintyLimitHigh, AG_A_ExpectedResultUncertaintyLimitLow, AG_A_ExpectedResultUncertaintyType, AG_A_ExpectedResultUncertaintyUnits, AG_A_ExpectedResultUnits, AG_A_Inclusion, AG_A_IntermediateResult, AG_A_IntermediateResultLimitHigh, AG_A_IntermediateResultLimitLow, AG_A_IntermediateResultLimitType, AG_A_IntermediateResultUnits, AG_A_LabAnalyteID, AG_A_LabQualifiers, AG_A_LotNumber, AG_A_Mass, AG_A_MassLimitHigh, AG_A_MassLimitLow, AG_A_MassLimitType, AG_A_MassUnits, AG_A_MeanCalibrationFactor, AG_A_MeanCalibrationFactorUnits, AG_A_MeanRRF, AG_A_MeanRRFLimitLow, AG_A_MeanRRFLimitType, AG_A_PeakID, AG_A_PercentBreakdown, AG_A_PercentBreakdownLimitHigh, AG_A_PercentBreakdownLimitType, AG_A_PercentDifference, AG_A_PercentDifferenceLimitHigh, AG_A_PercentDifferenceLimitLow, AG_A_PercentDifferenceLimitType, AG_A_PercentMatch, AG_A_PercentRecovery, AG_A_PercentRecoveryLimitHigh, AG_A_PercentRecoveryLimitLow, AG_A_PercentRecoveryLimitType, AG_A_PercentRecoveryType, AG_A_PercentRSD, AG_A_PercentRSDLimitHigh, AG_A_PercentRSDLimitLow, AG_A_PercentRSDLimitType, AG_A_QuantitationBasis, AG_A_QuantitationLimit, AG_A_QuantitationLimitType, AG_A_QuantitationLimitUnits, AG_A_ReportingLimit, AG_A_ReportingLimitType, AG_A_ReportingLimitUnits, AG_A_Response, AG_A_ResponseLimitHigh, AG_A_ResponseLimitLow, AG_A_ResponseLimitType, AG_A_ResponseUnits, AG_A_Result, AG_A_ResultLimitHigh, AG_A_ResultLimitLow, AG_A_ResultLimitType, AG_A_ResultType, AG_A_ResultUncertainty, AG_A_ResultUncertaintyConfidenceLevel, AG_A_ResultUncertaintyDetermination, AG_A_ResultUncertaintyIntervalType, AG_A_ResultUncertaintyLimitHigh, AG_A_ResultUncertaintyLimitLow, AG_A_ResultUncertaintyType, AG_A_ResultUncertaintyUnits, AG_A_ResultUnits, AG_A_RPD, AG_A_RPDLimitHigh, AG_A_RPDLimitType, AG_A_RPDType, AG_A_RRF, AG_A_RRFLimitLow, AG_A_RRFLimitType, AG_A_StandardConcentration, AG_A_StandardConcentrationUnits, AG_A_StandardDeviation, AG_A_StandardDeviationUnits, AG_A_StandardFinalAmount, AG_A_StandardFinalAmountUnits, AG_A_StandardID, AG_A_StandardSource, AG_A_TailingFactor, AG_A_TailingFactorLimitHigh, AG_A_TailingFactorLimitType, AG_A_Wavelength, AG_A_WavelengthUnits, AG_A_WeightingFactor, AG_A_Peak}
            rowAnalysisGroupAnalytesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnalysisGroupAnalytesRow)
            Return rowAnalysisGroupAnalytesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnalysisGroupAnalytesDataTable = CType(MyBase.Clone,AnalysisGroupAnalytesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnalysisGroupAnalytesDataTable
        End Function
        
    End Class
    
End Class
