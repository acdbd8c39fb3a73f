Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PrepPlusCleanCharacteristicsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPrepPlusCleanCharacteristicsRow() As PrepPlusCleanCharacteristicsRow
            Return CType(Me.NewRow,PrepPlusCleanCharacteristicsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PrepPlusCleanCharacteristicsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PrepPlusCleanCharacteristicsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PrepPlusCleanCharacteristicsRowChangedEvent) Is Nothing) Then
                RaiseEvent PrepPlusCleanCharacteristicsRowChanged(Me, New PrepPlusCleanCharacteristicsRowChangeEvent(CType(e.Row,PrepPlusCleanCharacteristicsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PrepPlusCleanCharacteristicsRowChangingEvent) Is Nothing) Then
                RaiseEvent PrepPlusCleanCharacteristicsRowChanging(Me, New PrepPlusCleanCharacteristicsRowChangeEvent(CType(e.Row,PrepPlusCleanCharacteristicsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PrepPlusCleanCharacteristicsRowDeletedEvent) Is Nothing) Then
                RaiseEvent PrepPlusCleanCharacteristicsRowDeleted(Me, New PrepPlusCleanCharacteristicsRowChangeEvent(CType(e.Row,PrepPlusCleanCharacteristicsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PrepPlusCleanCharacteristicsRowDeletingEvent) Is Nothing) Then
                RaiseEvent PrepPlusCleanCharacteristicsRowDeleting(Me, New PrepPlusCleanCharacteristicsRowChangeEvent(CType(e.Row,PrepPlusCleanCharacteristicsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePrepPlusCleanCharacteristicsRow(ByVal row As PrepPlusCleanCharacteristicsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SEDD = New SEDD()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PrepPlusCleanCharacteristicsDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AnalysisAnalytesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBottles As Global.System.Data.DataColumn
        
        Private columnBottleType As Global.System.Data.DataColumn
        
        Private columnClientID As Global.System.Data.DataColumn
        
        Private columnClientMethodCategory As Global.System.Data.DataColumn
        
        Private columnClientMethodCode As Global.System.Data.DataColumn
        
        Private columnClientMethodID As Global.System.Data.DataColumn
        
        Private columnClientMethodModificationDescription As Global.System.Data.DataColumn
        
        Private columnClientMethodModificationID As Global.System.Data.DataColumn
        
        Private columnClientMethodName As Global.System.Data.DataColumn
        
        Private columnClientMethodSource As Global.System.Data.DataColumn
        
        Private columnClientMethodType As Global.System.Data.DataColumn
        
        Private columnClientMethodVersion As Global.System.Data.DataColumn
        
        Private columnClientName As Global.System.Data.DataColumn
        
        Private columnClientSampleID As Global.System.Data.DataColumn
        
        Private columnCollectedDate As Global.System.Data.DataColumn
        
        Private columnCollectedEndDate As Global.System.Data.DataColumn
        
        Private columnComment As Global.System.Data.DataColumn
        
        Private columnComposite As Global.System.Data.DataColumn
        
        Private columnCoolerID As Global.System.Data.DataColumn
        
        Private columnCustodyID As Global.System.Data.DataColumn
        
        Private columnEquipmentBatch As Global.System.Data.DataColumn
        
        Private columnFiltered As Global.System.Data.DataColumn
        
        Private columnLabContract As Global.System.Data.DataColumn
        
        Private columnLabContractModificationDescription As Global.System.Data.DataColumn
        
        Private columnLabContractModificationID As Global.System.Data.DataColumn
        
        Private columnLabID As Global.System.Data.DataColumn
        
        Private columnLabMethodID As Global.System.Data.DataColumn
        
        Private columnLabMethodName As Global.System.Data.DataColumn
        
        Private columnLabName As Global.System.Data.DataColumn
        
        Private columnLabReceiptDate As Global.System.Data.DataColumn
        
        Private columnLabReportingBatch As Global.System.Data.DataColumn
        
        Private columnLabSampleID As Global.System.Data.DataColumn
        
        Private columnLocationID As Global.System.Data.DataColumn
        
        Private columnLocationName As Global.System.Data.DataColumn
        
        Private columnMatrixID As Global.System.Data.DataColumn
        
        Private columnMatrixMedium As Global.System.Data.DataColumn
        
        Private columnMethodBatch As Global.System.Data.DataColumn
        
        Private columnMethodCategory As Global.System.Data.DataColumn
        
        Private columnMethodCode As Global.System.Data.DataColumn
        
        Private columnMethodID As Global.System.Data.DataColumn
        
        Private columnMethodLevel As Global.System.Data.DataColumn
        
        Private columnMethodModificationDescription As Global.System.Data.DataColumn
        
        Private columnMethodModificationID As Global.System.Data.DataColumn
        
        Private columnMethodName As Global.System.Data.DataColumn
        
        Private columnMethodSource As Global.System.Data.DataColumn
        
        Private columnMethodType As Global.System.Data.DataColumn
        
        Private columnMethodVersion As Global.System.Data.DataColumn
        
        Private columnOriginalClientSampleID As Global.System.Data.DataColumn
        
        Private columnOriginalLabSampleID As Global.System.Data.DataColumn
        
        Private columnPhaseAnalyzed As Global.System.Data.DataColumn
        
        Private columnPreservative As Global.System.Data.DataColumn
        
        Private columnProjectID As Global.System.Data.DataColumn
        
        Private columnProjectName As Global.System.Data.DataColumn
        
        Private columnQCCategory As Global.System.Data.DataColumn
        
        Private columnQCLinkage As Global.System.Data.DataColumn
        
        Private columnQCType As Global.System.Data.DataColumn
        
        Private columnQuarantine As Global.System.Data.DataColumn
        
        Private columnSamplingBatch As Global.System.Data.DataColumn
        
        Private columnShippingBatch As Global.System.Data.DataColumn
        
        Private columnSiteID As Global.System.Data.DataColumn
        
        Private columnSiteName As Global.System.Data.DataColumn
        
        Private columnStorageBatch As Global.System.Data.DataColumn
        
        Private columnA_AliquotAmount As Global.System.Data.DataColumn
        
        Private columnA_AliquotAmountUnits As Global.System.Data.DataColumn
        
        Private columnA_AnalysisBatch As Global.System.Data.DataColumn
        
        Private columnA_AnalysisBatchEnd As Global.System.Data.DataColumn
        
        Private columnA_AnalysisDuration As Global.System.Data.DataColumn
        
        Private columnA_AnalysisDurationUnits As Global.System.Data.DataColumn
        
        Private columnA_AnalysisGroupID As Global.System.Data.DataColumn
        
        Private columnA_AnalysisType As Global.System.Data.DataColumn
        
        Private columnA_Analyst As Global.System.Data.DataColumn
        
        Private columnA_AnalyzedAmount As Global.System.Data.DataColumn
        
        Private columnA_AnalyzedAmountUnits As Global.System.Data.DataColumn
        
        Private columnA_AnalyzedDate As Global.System.Data.DataColumn
        
        Private columnA_BackgroundCorrection As Global.System.Data.DataColumn
        
        Private columnA_BackgroundRawData As Global.System.Data.DataColumn
        
        Private columnA_BackgroundType As Global.System.Data.DataColumn
        
        Private columnA_BottleID As Global.System.Data.DataColumn
        
        Private columnA_ClientAnalysisID As Global.System.Data.DataColumn
        
        Private columnA_ClientMethodCode As Global.System.Data.DataColumn
        
        Private columnA_ClientMethodID As Global.System.Data.DataColumn
        
        Private columnA_ClientMethodModificationDescription As Global.System.Data.DataColumn
        
        Private columnA_ClientMethodModificationID As Global.System.Data.DataColumn
        
        Private columnA_ClientMethodName As Global.System.Data.DataColumn
        
        Private columnA_ClientMethodSource As Global.System.Data.DataColumn
        
        Private columnA_ClientMethodVersion As Global.System.Data.DataColumn
        
        Private columnA_Column As Global.System.Data.DataColumn
        
        Private columnA_ColumnInternalDiameter As Global.System.Data.DataColumn
        
        Private columnA_ColumnInternalDiameterUnits As Global.System.Data.DataColumn
        
        Private columnA_ColumnLength As Global.System.Data.DataColumn
        
        Private columnA_ColumnLengthUnits As Global.System.Data.DataColumn
        
        Private columnA_Comment As Global.System.Data.DataColumn
        
        Private columnA_ConfirmationAnalysisID As Global.System.Data.DataColumn
        
        Private columnA_Counts As Global.System.Data.DataColumn
        
        Private columnA_CountsUncertainty As Global.System.Data.DataColumn
        
        Private columnA_CountsUncertaintyConfidenceLevel As Global.System.Data.DataColumn
        
        Private columnA_CountsUncertaintyDetermination As Global.System.Data.DataColumn
        
        Private columnA_CountsUncertaintyIntervalType As Global.System.Data.DataColumn
        
        Private columnA_CountsUncertaintyLimitHigh As Global.System.Data.DataColumn
        
        Private columnA_CountsUncertaintyLimitLow As Global.System.Data.DataColumn
        
        Private columnA_CountsUncertaintyType As Global.System.Data.DataColumn
        
        Private columnA_CountsUnits As Global.System.Data.DataColumn
        
        Private columnA_DetectorID As Global.System.Data.DataColumn
        
        Private columnA_DetectorType As Global.System.Data.DataColumn
        
        Private columnA_DilutionFactor As Global.System.Data.DataColumn
        
        Private columnA_Efficiency As Global.System.Data.DataColumn
        
        Private columnA_HeatedPurge As Global.System.Data.DataColumn
        
        Private columnA_Inclusion As Global.System.Data.DataColumn
        
        Private columnA_InjectionVolume As Global.System.Data.DataColumn
        
        Private columnA_InjectionVolumeUnits As Global.System.Data.DataColumn
        
        Private columnA_InstrumentID As Global.System.Data.DataColumn
        
        Private columnA_InterelementCorrection As Global.System.Data.DataColumn
        
        Private columnA_LabAnalysisID As Global.System.Data.DataColumn
        
        Private columnA_LabFileID As Global.System.Data.DataColumn
        
        Private columnA_LabID As Global.System.Data.DataColumn
        
        Private columnA_LabMethodID As Global.System.Data.DataColumn
        
        Private columnA_LabMethodName As Global.System.Data.DataColumn
        
        Private columnA_LabName As Global.System.Data.DataColumn
        
        Private columnA_MethodCode As Global.System.Data.DataColumn
        
        Private columnA_MethodID As Global.System.Data.DataColumn
        
        Private columnA_MethodModificationDescription As Global.System.Data.DataColumn
        
        Private columnA_MethodModificationID As Global.System.Data.DataColumn
        
        Private columnA_MethodName As Global.System.Data.DataColumn
        
        Private columnA_MethodSource As Global.System.Data.DataColumn
        
        Private columnA_MethodType As Global.System.Data.DataColumn
        
        Private columnA_MethodVersion As Global.System.Data.DataColumn
        
        Private columnA_OriginalLabAnalysisID As Global.System.Data.DataColumn
        
        Private columnA_PreparationBatch As Global.System.Data.DataColumn
        
        Private columnA_ProcedureID As Global.System.Data.DataColumn
        
        Private columnA_ProcedureName As Global.System.Data.DataColumn
        
        Private columnA_ReferenceDate As Global.System.Data.DataColumn
        
        Private columnA_ResultBasis As Global.System.Data.DataColumn
        
        Private columnA_RunBatch As Global.System.Data.DataColumn
        
        Private columnA_SampleAmount As Global.System.Data.DataColumn
        
        Private columnA_SampleAmountUnits As Global.System.Data.DataColumn
        
        Private columnA_Temperature As Global.System.Data.DataColumn
        
        Private columnA_TemperatureUnits As Global.System.Data.DataColumn
        
        Private columnA_Wavelength As Global.System.Data.DataColumn
        
        Private columnA_WavelengthUnits As Global.System.Data.DataColumn
        
        Private columnA_Yield As Global.System.Data.DataColumn
        
        Private columnA_A_AmountAdded As Global.System.Data.DataColumn
        
        Private columnA_A_AmountAddedUnits As Global.System.Data.DataColumn
        
        Private columnA_A_AmountAddedLocation As Global.System.Data.DataColumn
        
        Private columnA_A_AnalyteGroupID As Global.System.Data.DataColumn
        
        Private columnA_A_AnalyteName As Global.System.Data.DataColumn
        
        Private columnA_A_AnalyteNameContext As Global.System.Data.DataColumn
        
        Private columnA_A_AnalyteType As Global.System.Data.DataColumn
        
        Private columnA_A_BiasErrorRatio As Global.System.Data.DataColumn
        
        Private columnA_A_CalibrationBasis As Global.System.Data.DataColumn
        
        Private columnA_A_CalibrationFactor As Global.System.Data.DataColumn
        
        Private columnA_A_CalibrationFactorUnits As Global.System.Data.DataColumn
        
        Private columnA_A_CalibrationType As Global.System.Data.DataColumn
        
        Private columnA_A_CASRegistryNumber As Global.System.Data.DataColumn
        
        Private columnA_A_ClientAnalyteID As Global.System.Data.DataColumn
        
        Private columnA_A_ClientAnalyteName As Global.System.Data.DataColumn
        
        Private columnA_A_Coeffa0 As Global.System.Data.DataColumn
        
        Private columnA_A_Coeffa1 As Global.System.Data.DataColumn
        
        Private columnA_A_Coeffa2 As Global.System.Data.DataColumn
        
        Private columnA_A_Coeffa3 As Global.System.Data.DataColumn
        
        Private columnA_A_CoeffOfDetermination As Global.System.Data.DataColumn
        
        Private columnA_A_CoeffOfDeterminationLimitLow As Global.System.Data.DataColumn
        
        Private columnA_A_CoeffOfDeterminationLimitType As Global.System.Data.DataColumn
        
        Private columnA_A_Comment As Global.System.Data.DataColumn
        
        Private columnA_A_CorrelationCoeff As Global.System.Data.DataColumn
        
        Private columnA_A_CorrelationCoeffLimitLow As Global.System.Data.DataColumn
        
        Private columnA_A_CorrelationCoeffLimitType As Global.System.Data.DataColumn
        
        Private columnA_A_Counts As Global.System.Data.DataColumn
        
        Private columnA_A_CountsUncertainty As Global.System.Data.DataColumn
        
        Private columnA_A_CountsUncertaintyConfidenceLevel As Global.System.Data.DataColumn
        
        Private columnA_A_CountsUncertaintyDetermination As Global.System.Data.DataColumn
        
        Private columnA_A_CountsUncertaintyIntervalType As Global.System.Data.DataColumn
        
        Private columnA_A_CountsUncertaintyLimitHigh As Global.System.Data.DataColumn
        
        Private columnA_A_CountsUncertaintyLimitLow As Global.System.Data.DataColumn
        
        Private columnA_A_CountsUncertaintyType As Global.System.Data.DataColumn
        
        Private columnA_A_CountsUnits As Global.System.Data.DataColumn
        
        Private columnA_A_DetectionLimit As Global.System.Data.DataColumn
        
        Private columnA_A_DetectionLimitType As Global.System.Data.DataColumn
        
        Private columnA_A_DetectionLimitUnits As Global.System.Data.DataColumn
        
        Private columnA_A_DifferenceErrorRatio As Global.System.Data.DataColumn
        
        Private columnA_A_ExpectedResult As Global.System.Data.DataColumn
        
        Private columnA_A_ExpectedResultUncertainty As Global.System.Data.DataColumn
        
        Private columnA_A_ExpectedResultUncertaintyConfidenceLevel As Global.System.Data.DataColumn
        
        Private columnA_A_ExpectedResultUncertaintyDetermination As Global.System.Data.DataColumn
        
        Private columnA_A_ExpectedResultUncertaintyIntervalType As Global.System.Data.DataColumn
        
        Private columnA_A_ExpectedResultUncertaintyLimitHigh As Global.System.Data.DataColumn
        
        Private columnA_A_ExpectedResultUncertaintyLimitLow As Global.System.Data.DataColumn
        
        Private columnA_A_ExpectedResultUncertaintyType As Global.System.Data.DataColumn
        
        Private columnA_A_ExpectedResultUncertaintyUnits As Global.System.Data.DataColumn
        
        Private columnA_A_ExpectedResultUnits As Global.System.Data.DataColumn
        
        Private columnA_A_IntermediateResult As Global.System.Data.DataColumn
        
        Private columnA_A_IntermediateResultLimitHigh As Global.System.Data.DataColumn
        
        Private columnA_A_IntermediateResultLimitLow As Global.System.Data.DataColumn
        
        Private columnA_A_IntermediateResultLimitType As Global.System.Data.DataColumn
        
        Private columnA_A_IntermediateResultUnits As Global.System.Data.DataColumn
        
        Private columnA_A_LabAnalyteID As Global.System.Data.DataColumn
        
        Private columnA_A_LabQualifiers As Global.System.Data.DataColumn
        
        Private columnA_A_LotNumber As Global.System.Data.DataColumn
        
        Private columnA_A_Mass As Global.System.Data.DataColumn
        
        Private columnA_A_MassLimitHigh As Global.System.Data.DataColumn
        
        Private columnA_A_MassLimitLow As Global.System.Data.DataColumn
        
        Private columnA_A_MassLimitType As Global.System.Data.DataColumn
        
        Private columnA_A_MassUnits As Global.System.Data.DataColumn
        
        Private columnA_A_MeanCalibrationFactor As Global.System.Data.DataColumn
        
        Private columnA_A_MeanCalibrationFactorUnits As Global.System.Data.DataColumn
        
        Private columnA_A_MeanRRF As Global.System.Data.DataColumn
        
        Private columnA_A_MeanRRFLimitLow As Global.System.Data.DataColumn
        
        Private columnA_A_MeanRRFLimitType As Global.System.Data.DataColumn
        
        Private columnA_A_PeakID As Global.System.Data.DataColumn
        
        Private columnA_A_PercentBreakdown As Global.System.Data.DataColumn
        
        Private columnA_A_PercentBreakdownLimitHigh As Global.System.Data.DataColumn
        
        Private columnA_A_PercentBreakdownLimitType As Global.System.Data.DataColumn
        
        Private columnA_A_PercentDifference As Global.System.Data.DataColumn
        
        Private columnA_A_PercentDifferenceLimitHigh As Global.System.Data.DataColumn
        
        Private columnA_A_PercentDifferenceLimitLow As Global.System.Data.DataColumn
        
        Private columnA_A_PercentDifferenceLimitType As Global.System.Data.DataColumn
        
        Private columnA_A_PercentMatch As Global.System.Data.DataColumn
        
        Private columnA_A_PercentRecovery As Global.System.Data.DataColumn
        
        Private columnA_A_PercentRecoveryLimitHigh As Global.System.Data.DataColumn
        
        Private columnA_A_PercentRecoveryLimitLow As Global.System.Data.DataColumn
        
        Private columnA_A_PercentRecoveryLimitType As Global.System.Data.DataColumn
        
        Private columnA_A_PercentRecoveryType As Global.System.Data.DataColumn
        
        Private columnA_A_PercentRSD As Global.System.Data.DataColumn
        
        Private columnA_A_PercentRSDLimitHigh As Global.System.Data.DataColumn
        
        Private columnA_A_PercentRSDLimitLow As Global.System.Data.DataColumn
        
        Private columnA_A_PercentRSDLimitType As Global.System.Data.DataColumn
        
        Private columnA_A_QuantitationBasis As Global.System.Data.DataColumn
        
        Private columnA_A_QuantitationLimit As Global.System.Data.DataColumn
        
        Private columnA_A_QuantitationLimitType As Global.System.Data.DataColumn
        
        Private columnA_A_QuantitationLimitUnits As Global.System.Data.DataColumn
        
        Private columnA_A_ReportingLimit As Global.System.Data.DataColumn
        
        Private columnA_A_ReportingLimitType As Global.System.Data.DataColumn
        
        Private columnA_A_ReportingLimitUnits As Global.System.Data.DataColumn
        
        Private columnA_A_Response As Global.System.Data.DataColumn
        
        Private columnA_A_ResponseLimitHigh As Global.System.Data.DataColumn
        
        Private columnA_A_ResponseLimitLow As Global.System.Data.DataColumn
        
        Private columnA_A_ResponseLimitType As Global.System.Data.DataColumn
        
        Private columnA_A_ResponseUnits As Global.System.Data.DataColumn
        
        Private columnA_A_Result As Global.System.Data.DataColumn
        
        Private columnA_A_ResultLimitHigh As Global.System.Data.DataColumn
        
        Private columnA_A_ResultLimitLow As Global.System.Data.DataColumn
        
        Private columnA_A_ResultLimitType As Global.System.Data.DataColumn
        
        Private columnA_A_ResultType As Global.System.Data.DataColumn
        
        Private columnA_A_ResultUncertainty As Global.System.Data.DataColumn
        
        Private columnA_A_ResultUncertaintyConfidenceLevel As Global.System.Data.DataColumn
        
        Private columnA_A_ResultUncertaintyDetermination As Global.System.Data.DataColumn
        
        Private columnA_A_ResultUncertaintyIntervalType As Global.System.Data.DataColumn
        
        Private columnA_A_ResultUncertaintyLimitHigh As Global.System.Data.DataColumn
        
        Private columnA_A_ResultUncertaintyLimitLow As Global.System.Data.DataColumn
        
        Private columnA_A_ResultUncertaintyType As Global.System.Data.DataColumn
        
        Private columnA_A_ResultUncertaintyUnits As Global.System.Data.DataColumn
        
        Private columnA_A_ResultUnits As Global.System.Data.DataColumn
        
        Private columnA_A_RPD As Global.System.Data.DataColumn
        
        Private columnA_A_RPDLimitHigh As Global.System.Data.DataColumn
        
        Private columnA_A_RPDLimitType As Global.System.Data.DataColumn
        
        Private columnA_A_RPDType As Global.System.Data.DataColumn
        
        Private columnA_A_RRF As Global.System.Data.DataColumn
        
        Private columnA_A_RRFLimitLow As Global.System.Data.DataColumn
        
        Private columnA_A_RRFLimitType As Global.System.Data.DataColumn
        
        Private columnA_A_StandardConcentrationUnits As Global.System.Data.DataColumn
        
        Private columnA_A_StandardDeviation As Global.System.Data.DataColumn
        
        Private columnA_A_StandardDeviationUnits As Global.System.Data.DataColumn
        
        Private columnA_A_StandardFinalAmount As Global.System.Data.DataColumn
        
        Private columnA_A_StandardFinalAmountUnits As Global.System.Data.DataColumn
        
        Private columnA_A_StandardID As Global.System.Data.DataColumn
        
        Private columnA_A_StandardSource As Global.System.Data.DataColumn
        
        Private columnA_A_TailingFactor As Global.System.Data.DataColumn
        
        Private columnA_A_TailingFactorLimitHigh As Global.System.Data.DataColumn
        
        Private columnA_A_TailingFactorLimitType As Global.System.Data.DataColumn
        
        Private columnA_A_WeightingFactor As Global.System.Data.DataColumn
        
        Private columnA_A_Peak As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AnalysisAnalytes"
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
        Public ReadOnly Property BottlesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBottles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BottleTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBottleType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientMethodCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientMethodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientMethodModificationDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodModificationDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientMethodModificationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodModificationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientMethodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientMethodSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientMethodTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientMethodVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientSampleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientSampleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CollectedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollectedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CollectedEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollectedEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompositeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComposite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoolerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoolerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustodyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustodyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipmentBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipmentBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FilteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiltered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabContractColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabContract
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabContractModificationDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabContractModificationDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabContractModificationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabContractModificationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabMethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabMethodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabMethodName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabReceiptDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabReceiptDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabReportingBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabReportingBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabSampleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabSampleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocationNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MatrixIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatrixID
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
        Public ReadOnly Property A_A_AmountAddedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_AmountAdded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_AmountAddedUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_AmountAddedUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_AmountAddedLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_AmountAddedLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_AnalyteGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_AnalyteGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_AnalyteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_AnalyteName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_AnalyteNameContextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_AnalyteNameContext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_AnalyteTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_AnalyteType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_BiasErrorRatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_BiasErrorRatio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CalibrationBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CalibrationBasis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CalibrationFactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CalibrationFactor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CalibrationFactorUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CalibrationFactorUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CalibrationTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CalibrationType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CASRegistryNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CASRegistryNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ClientAnalyteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ClientAnalyteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ClientAnalyteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ClientAnalyteName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_Coeffa0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_Coeffa0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_Coeffa1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_Coeffa1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_Coeffa2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_Coeffa2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_Coeffa3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_Coeffa3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CoeffOfDeterminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CoeffOfDetermination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CoeffOfDeterminationLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CoeffOfDeterminationLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CoeffOfDeterminationLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CoeffOfDeterminationLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_Comment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CorrelationCoeffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CorrelationCoeff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CorrelationCoeffLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CorrelationCoeffLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CorrelationCoeffLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CorrelationCoeffLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CountsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_Counts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CountsUncertaintyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CountsUncertainty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CountsUncertaintyConfidenceLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CountsUncertaintyConfidenceLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CountsUncertaintyDeterminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CountsUncertaintyDetermination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CountsUncertaintyIntervalTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CountsUncertaintyIntervalType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CountsUncertaintyLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CountsUncertaintyLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CountsUncertaintyLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CountsUncertaintyLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CountsUncertaintyTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CountsUncertaintyType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_CountsUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_CountsUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_DetectionLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_DetectionLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_DetectionLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_DetectionLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_DetectionLimitUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_DetectionLimitUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_DifferenceErrorRatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_DifferenceErrorRatio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ExpectedResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ExpectedResult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ExpectedResultUncertaintyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ExpectedResultUncertainty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ExpectedResultUncertaintyConfidenceLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ExpectedResultUncertaintyConfidenceLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ExpectedResultUncertaintyDeterminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ExpectedResultUncertaintyDetermination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ExpectedResultUncertaintyIntervalTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ExpectedResultUncertaintyIntervalType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ExpectedResultUncertaintyLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ExpectedResultUncertaintyLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ExpectedResultUncertaintyLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ExpectedResultUncertaintyLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ExpectedResultUncertaintyTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ExpectedResultUncertaintyType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ExpectedResultUncertaintyUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ExpectedResultUncertaintyUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ExpectedResultUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ExpectedResultUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_IntermediateResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_IntermediateResult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_IntermediateResultLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_IntermediateResultLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_IntermediateResultLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_IntermediateResultLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_IntermediateResultLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_IntermediateResultLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_IntermediateResultUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_IntermediateResultUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_LabAnalyteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_LabAnalyteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_LabQualifiersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_LabQualifiers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_LotNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_LotNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_MassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_Mass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_MassLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_MassLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_MassLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_MassLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_MassLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_MassLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_MassUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_MassUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_MeanCalibrationFactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_MeanCalibrationFactor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_MeanCalibrationFactorUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_MeanCalibrationFactorUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_MeanRRFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_MeanRRF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_MeanRRFLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_MeanRRFLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_MeanRRFLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_MeanRRFLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PeakIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_PeakID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PercentBreakdownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_PercentBreakdown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PercentBreakdownLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_PercentBreakdownLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PercentBreakdownLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_PercentBreakdownLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PercentDifferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_PercentDifference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PercentDifferenceLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_PercentDifferenceLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PercentDifferenceLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_PercentDifferenceLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PercentDifferenceLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_PercentDifferenceLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PercentMatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_PercentMatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PercentRecoveryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_PercentRecovery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PercentRecoveryLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_PercentRecoveryLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PercentRecoveryLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_PercentRecoveryLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PercentRecoveryLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_PercentRecoveryLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PercentRecoveryTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_PercentRecoveryType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PercentRSDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_PercentRSD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PercentRSDLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_PercentRSDLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PercentRSDLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_PercentRSDLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PercentRSDLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_PercentRSDLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_QuantitationBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_QuantitationBasis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_QuantitationLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_QuantitationLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_QuantitationLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_QuantitationLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_QuantitationLimitUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_QuantitationLimitUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ReportingLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ReportingLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ReportingLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ReportingLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ReportingLimitUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ReportingLimitUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResponseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_Response
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResponseLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ResponseLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResponseLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ResponseLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResponseLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ResponseLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResponseUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ResponseUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_Result
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResultLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ResultLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResultLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ResultLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResultLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ResultLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResultTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ResultType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResultUncertaintyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ResultUncertainty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResultUncertaintyConfidenceLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ResultUncertaintyConfidenceLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResultUncertaintyDeterminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ResultUncertaintyDetermination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResultUncertaintyIntervalTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ResultUncertaintyIntervalType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResultUncertaintyLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ResultUncertaintyLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResultUncertaintyLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ResultUncertaintyLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResultUncertaintyTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ResultUncertaintyType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResultUncertaintyUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ResultUncertaintyUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_ResultUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_ResultUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_RPDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_RPD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_RPDLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_RPDLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_RPDLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_RPDLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_RPDTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_RPDType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_RRFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_RRF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_RRFLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_RRFLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_RRFLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_RRFLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_StandardConcentrationUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_StandardConcentrationUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_StandardDeviationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_StandardDeviation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_StandardDeviationUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_StandardDeviationUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_StandardFinalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_StandardFinalAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_StandardFinalAmountUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_StandardFinalAmountUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_StandardIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_StandardID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_StandardSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_StandardSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_TailingFactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_TailingFactor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_TailingFactorLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_TailingFactorLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_TailingFactorLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_TailingFactorLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_WeightingFactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_WeightingFactor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_A_PeakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_A_Peak
            End Get
        End Property
        
    End Class
    
End Class
