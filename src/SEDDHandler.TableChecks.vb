Imports EarthSoft.EDP
Imports System.Data

Partial Public Class SEDDHandler
    Inherits EddCustomHandler

    ''' <summary>
    ''' Column-change handler whose signature fits a DataColumnChangeEventHandler. It first runs the
    ''' shared sample/method and analysis rules with the "A_PPC_" prefix, so columns such as
    ''' A_PPC_ClientMethodID hit the prefixed cases there, while unprefixed names like QCType still
    ''' match literally. It then applies the rules specific to this table.
    ''' </summary>
    Private Sub CheckPrepPlusCleanCharacteristics(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        CheckSamplePlusMethod(e, "A_PPC_")
        CheckAnalysis(e, "A_PPC_")

        ' Each amount and its units column both call ERR01 with the same pair, so the units error
        ' is re-evaluated whichever side changes. For example, clearing A_PPC_FinalAmountUnits
        ' while A_PPC_FinalAmount is 5 adds the error, and filling the units in again removes it.
        Select Case e.Column.ColumnName
            Case "A_PPC_AliquotAmount"
                ERR01(e, "A_PPC_AliquotAmountUnits", "A_PPC_AliquotAmount")
            Case "A_PPC_AliquotAmountUnits"
                ERR01(e, "A_PPC_AliquotAmountUnits", "A_PPC_AliquotAmount")
            ' These rules depend on the method and the QC type, so a change to either one re-runs
            ' every rule that this table triggers.
            Case "A_PPC_ClientMethodID", "QCType"
                ERR51(e)
                ERR52(e)
                ERR53(e)
                ERR54(e)
                ERR78(e)
            Case "A_PPC_FinalAmount"
                ERR01(e, "A_PPC_FinalAmountUnits", "A_PPC_FinalAmount")
                ERR51(e)
            Case "A_PPC_FinalAmountUnits"
                ERR01(e, "A_PPC_FinalAmountUnits", "A_PPC_FinalAmount")
            Case "A_PPC_InitialAmount"
                ERR01(e, "A_PPC_InitialAmountUnits", "A_PPC_InitialAmount")
                ERR78(e)
            Case "A_PPC_InitialAmountUnits"
                ERR01(e, "A_PPC_InitialAmountUnits", "A_PPC_InitialAmount")
            Case "A_PPC_PreparationPlusCleanupType"
                ERR52(e)
            Case "A_PPC_PreparationType"
                ERR53(e)
            Case "A_PPC_PreparedDate"
                ERR54(e)
        End Select
    End Sub

    ''' <summary>
    ''' Column-change handler for reported results. CheckSamplePlusMethod is called without a
    ''' prefix, so only plain names such as ClientMethodID match its prefixed cases.
    ''' </summary>
    Private Sub CheckReportedResults(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        CheckSamplePlusMethod(e)

        Select Case e.Column.ColumnName
            ' A change of method or QC type re-runs every result rule that depends on it,
            ' including the analyte checks ERR87 and ERR88, which take the analyte column and the
            ' method column by name.
            Case "ClientMethodID", "QCType"
                ERR31(e)
                ERR32(e)
                ERR33(e)
                ERR34(e)
                ERR35(e)
                ERR37(e)
                ERR38(e)
                ERR39(e)
                ERR40(e)
                ERR41(e)
                ERR42(e)
                ERR43(e)
                ERR44(e)
                ERR45(e)
                ERR46(e)
                ERR48(e)
                ERR49(e)
                ERR50(e)
                ERR74(e)
                ERR75(e)
                ERR76(e)
                ERR87(e, "RR_AnalyteName", "ClientMethodID")
                ERR88(e, "RR_AnalyteNameContext", "ClientMethodID")
            ' The analyte checks also run when the analyte column itself changes, so the pair is
            ' validated from either side.
            Case "RR_AnalyteName"
                ERR87(e, "RR_AnalyteName", "ClientMethodID")
            Case "RR_AnalyteNameContext"
                ERR88(e, "RR_AnalyteNameContext", "ClientMethodID")
            Case "RR_ClientAnalyteName"
                ERR31(e)
            Case "RR_ClientQuantitationLimit"
                ERR01(e, "RR_ClientQuantitationLimitUnits", "RR_ClientQuantitationLimit")
                ERR32(e)
            Case "RR_ClientQuantitationLimitUnits"
                ERR01(e, "RR_ClientQuantitationLimitUnits", "RR_ClientQuantitationLimit")
            Case "RR_DetectionLimit"
                ERR33(e)
                ERR01(e, "RR_DetectionLimitUnits", "RR_DetectionLimit")
            Case "RR_DetectionLimitType"
                ERR34(e)
            Case "RR_DetectionLimitUnits"
                ERR01(e, "RR_DetectionLimitUnits", "RR_DetectionLimit")
            Case "RR_ExpectedResult"
                ERR01(e, "RR_ExpectedResultUnits", "RR_ExpectedResult")
                ERR35(e)
            Case "RR_ExpectedResultUnits"
                ERR01(e, "RR_ExpectedResultUnits", "RR_ExpectedResult")
            ' ERR96 receives the same column pair from both LabQualifiers and ResultType, so a
            ' change to either re-checks their combination.
            Case "RR_LabQualifiers"
                ERR96(e, "RR_LabQualifiers", "RR_ResultType")
            Case "RR_LabResultStatus"
                ERR37(e)
            Case "RR_PercentDifference"
                ERR38(e)
            Case "RR_PercentDifferenceLimitHigh"
                ERR39(e)
            Case "RR_PercentDifferenceLimitType"
                ERR40(e)
            Case "RR_PercentRecovery"
                ERR41(e)
            Case "RR_PercentRecoveryLimitHigh"
                ERR42(e)
            Case "RR_PercentRecoveryLimitLow"
                ERR43(e)
            Case "RR_PercentRecoveryLimitType"
                ERR44(e)
            Case "RR_QuantitationLimit"
                ERR01(e, "RR_QuantitationLimitUnits", "RR_QuantitationLimit")
                ERR45(e)
            Case "RR_QuantitationLimitType"
                ERR46(e)
            Case "RR_QuantitationLimitUnits"
                ERR01(e, "RR_QuantitationLimitUnits", "RR_QuantitationLimit")
            Case "RR_ReportingLimit"
                ERR01(e, "RR_ReportingLimitUnits", "RR_ReportingLimit")
                ERR74(e)
            Case "RR_ReportingLimitType"
                ERR75(e)
            Case "RR_ReportingLimitUnits"
                ERR01(e, "RR_ReportingLimitUnits", "RR_ReportingLimit")
            ' A result value feeds two rules: the units check against RR_ResultUnits, and ERR95
            ' with RR_ResultType, which RR_ResultType also triggers below.
            Case "RR_Result"
                ERR01(e, "RR_ResultUnits", "RR_Result")
                ERR95(e, "RR_Result", "RR_ResultType")
            Case "RR_ResultType"
                ERR95(e, "RR_Result", "RR_ResultType")
                ERR96(e, "RR_LabQualifiers", "RR_ResultType")
            Case "RR_ResultUnits"
                ERR01(e, "RR_ResultUnits", "RR_Result")
            Case "RR_RetentionTime"
                ERR01(e, "RR_RetentionTimeUnits", "RR_RetentionTime")
                ERR76(e)
            Case "RR_RetentionTimeUnits"
                ERR01(e, "RR_RetentionTimeUnits", "RR_RetentionTime")
            Case "RR_RPD"
                ERR48(e)
            Case "RR_RPDLimitHigh"
                ERR49(e)
            Case "RR_RPDLimitType"
                ERR50(e)
        End Select
    End Sub

    ''' <summary>
    ''' Column-change handler for sample rows. All of its checking comes from the
    ''' CheckSamplePlusMethod call that follows.
    ''' </summary>
    Private Sub CheckSamplePlusCharacteristics(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        CheckSamplePlusMethod(e)

        Select Case e.Column.ColumnName
            Case "ProjectID", "ProjectName"
            Case "QCCategory", "QCType"
            Case "ShippingBatch", "CustodyID"
        End Select
    End Sub

    ''' <summary>
    ''' Shared sample and method rules. The prefix is prepended only to the method-identity columns
    ''' (ClientMethodID, ClientMethodSource, ClientMethodVersion, LabName, MethodID, MethodSource,
    ''' MethodVersion). Every other case compares the literal column name, so those cases match the
    ''' same way for every caller. The prefix defaults to an empty string.
    ''' </summary>
    Private Sub CheckSamplePlusMethod(ByVal e As DataColumnChangeEventArgs, Optional ByVal prefix As String = "")
        Select Case e.Column.ColumnName
            ' A method change can alter what every method-dependent rule expects, so the full set
            ' ERR08–ERR25, ERR63, ERR65–ERR68, ERR83, ERR84 and ERR86 is re-run.
            Case prefix & "ClientMethodID"
                ERR08(e, prefix)
                ERR09(e, prefix)
                ERR10(e, prefix)
                ERR11(e, prefix)
                ERR12(e, prefix)
                ERR13(e, prefix)
                ERR14(e, prefix)
                ERR15(e, prefix)
                ERR16(e, prefix)
                ERR17(e, prefix)
                ERR18(e, prefix)
                ERR19(e, prefix)
                ERR20(e, prefix)
                ERR21(e, prefix)
                ERR22(e, prefix)
                ERR23(e, prefix)
                ERR24(e, prefix)
                ERR25(e, prefix)
                ERR63(e, prefix)
                ERR65(e, prefix)
                ERR66(e, prefix)
                ERR67(e, prefix)
                ERR68(e, prefix)
                ERR83(e, prefix)
                ERR84(e, prefix)
                ERR86(e, prefix)
            Case "ClientID"
                ERR08(e, prefix)
            Case prefix & "ClientMethodSource"
                ERR09(e, prefix)
            Case "ClientMethodType"
                ERR10(e, prefix)
            Case prefix & "ClientMethodVersion"
                ERR11(e, prefix)
            Case "CollectedDate"
                ERR12(e, prefix)
            ' ERR89 is triggered by CustodyID, QCLinkage and ShippingBatch, so a change to any of
            ' these three re-checks it.
            Case "CustodyID"
                ERR65(e, prefix)
                ERR89(e)
            Case "LabContract"
                ERR13(e, prefix)
            Case prefix & "LabName"
                ERR14(e, prefix)
            Case "LabReceiptDate"
                ERR15(e, prefix)
            Case "LabReportingBatch"
                ERR16(e, prefix)
            Case "LabSampleID"
                ERR63(e, prefix)
            ' A MatrixID change goes to PopulateMatrixMedium; within this method, ERR02 runs only
            ' when MatrixMedium itself changes.
            Case "MatrixID"
                PopulateMatrixMedium(e)
            Case "MatrixMedium"
                ERR02(e)
                ERR83(e, prefix)
            Case "MethodBatch"
                ERR66(e, prefix)
            Case prefix & "MethodID"
                ERR84(e, prefix)
            Case "MethodLevel"
                ERR17(e, prefix)
            Case prefix & "MethodSource"
                ERR18(e, prefix)
            Case "MethodType"
                ERR19(e, prefix)
            Case prefix & "MethodVersion"
                ERR86(e, prefix)
            ' The original-sample rules ERR03, ERR04, ERR93 and ERR94 look at both original ID
            ' columns. Changing either one therefore re-runs all four, so that both the "neither
            ' given" case and the "both given" case are caught.
            Case "OriginalClientSampleID"
                ERR03(e)
                ERR04(e)
                ERR20(e, prefix)
                ERR93(e)
                ERR94(e)
            Case "OriginalLabSampleID"
                ERR03(e)
                ERR04(e)
                ERR67(e, prefix)
                ERR93(e)
                ERR94(e)
            Case "Preservative"
                ERR21(e, prefix)
            Case "ProjectID"
                ERR05(e)
                ERR22(e, prefix)
            Case "ProjectName"
                ERR05(e)
                ERR68(e, prefix)
            ' The QC category decides whether an original sample reference is required at all, so
            ' ERR03 and ERR04 run here as well as from the ID columns.
            Case "QCCategory"
                ERR03(e)
                ERR04(e)
                ERR06(e)
                ERR07(e, "QCCategory")
                ERR23(e, prefix)
            Case "QCLinkage"
                ERR07(e, "QCLinkage")
                ERR89(e)
                ERR24(e, prefix)
            ' A QC type change re-checks ERR07 for both QCCategory and QCLinkage, and re-runs the
            ' same method-dependent set that a ClientMethodID change runs.
            Case "QCType"
                ERR06(e)
                ERR07(e, "QCCategory")
                ERR07(e, "QCLinkage")
                ERR08(e, prefix)
                ERR09(e, prefix)
                ERR10(e, prefix)
                ERR11(e, prefix)
                ERR12(e, prefix)
                ERR13(e, prefix)
                ERR14(e, prefix)
                ERR15(e, prefix)
                ERR16(e, prefix)
                ERR17(e, prefix)
                ERR18(e, prefix)
                ERR19(e, prefix)
                ERR20(e, prefix)
                ERR21(e, prefix)
                ERR22(e, prefix)
                ERR23(e, prefix)
                ERR24(e, prefix)
                ERR25(e, prefix)
                ERR63(e, prefix)
                ERR65(e, prefix)
                ERR66(e, prefix)
                ERR67(e, prefix)
                ERR68(e, prefix)
                ERR83(e, prefix)
                ERR84(e, prefix)
                ERR86(e, prefix)
            Case "Quarantine"
                ERR25(e, prefix)
            Case "ShippingBatch"
                ERR89(e)
        End Select
    End Sub

    ''' <summary>
    ''' Analysis rules. Only ClientMethodID and Analyst take the prefix; the A_ columns are matched
    ''' literally. With the prefix "A_PPC_", for example, A_PPC_Analyst triggers ERR26, while
    ''' A_AliquotAmount is still recognised as itself.
    ''' </summary>
    Private Sub CheckAnalysis(ByVal e As DataColumnChangeEventArgs, Optional ByVal prefix As String = "")
        Select Case e.Column.ColumnName
            ' A change of method or QC type re-runs all of the analysis rules.
            Case prefix & "ClientMethodID", "QCType"
                ERR26(e, prefix)
                ERR27(e, prefix)
                ERR28(e, prefix)
                ERR29(e, prefix)
                ERR30(e, prefix)
                ERR69(e, prefix)
                ERR70(e, prefix)
                ERR77(e, prefix)
            ' ERR77 also runs from the ClientMethodID/QCType branch, so the aliquot amount is
            ' checked against the method from both directions.
            Case "A_AliquotAmount"
                ERR01(e, "A_AliquotAmountUnits", "A_AliquotAmount")
                ERR77(e, prefix)
            Case "A_AliquotAmountUnits"
                ERR01(e, "A_AliquotAmountUnits", "A_AliquotAmount")
            Case "A_AnalysisType"
                ERR90(e)
            Case prefix & "Analyst"
                ERR26(e, prefix)
            Case "A_AnalyzedAmount"
                ERR01(e, "A_AnalyzedAmountUnits", "A_AnalyzedAmount")
                ERR69(e, prefix)
            Case "A_AnalyzedAmountUnits"
                ERR01(e, "A_AnalyzedAmountUnits", "A_AnalyzedAmount")
            Case "A_DilutionFactor"
                ERR27(e, prefix)
            Case "A_HeatedPurge"
                ERR70(e, prefix)
            Case "A_InstrumentID"
                ERR28(e, prefix)
            Case "A_LabFileID"
                ERR29(e, prefix)
            Case "A_OriginalLabAnalysisID"
                ERR90(e)
            Case "A_ResultBasis"
                ERR30(e, prefix)
        End Select
    End Sub

    ''' <summary>
    ''' The error is always attached to the units column. It is added only when the units cell is
    ''' DBNull and the value cell is not. Examples: value 12.5 with no units adds the error; both
    ''' empty removes it; units present with no value removes it. Because IsNull tests only for
    ''' DBNull, an empty string in the units cell counts as present.
    ''' </summary>
    Private Sub ERR01(ByVal e As System.Data.DataColumnChangeEventArgs, unitsColumn As String, valueColumn As String)
        Dim r As DataRow = e.Row

        If (r.IsNull(unitsColumn) AndAlso Not r.IsNull(valueColumn)) Then
            AddError(e.Row, r.Table.Columns(unitsColumn), EddErrors.UnitsMustBeIncludedWithTheirValueData)
        Else
            RemoveError(e.Row, r.Table.Columns(unitsColumn), EddErrors.UnitsMustBeIncludedWithTheirValueData)
        End If

        r = Nothing
    End Sub

    ''' <summary>
    ''' The pair is validated only when both MatrixMedium and MatrixID hold values; if either is
    ''' DBNull, the error is removed. Single quotes are doubled so that each value stays one literal
    ''' in the Select filter, so a'b becomes 'a''b'. The error is attached to MatrixMedium.
    ''' </summary>
    Private Sub ERR02(ByVal e As System.Data.DataColumnChangeEventArgs)
        Dim r As DataRow = e.Row

        If (Not r.IsNull("MatrixMedium") AndAlso Not r.IsNull("MatrixID") AndAlso mediumMatrix.Select(String.Format("medium='{0}' and matrix='{1}'", r("MatrixMedium").ToString().Replace("'", "''"), r("MatrixID").ToString().Replace("'", "''"))).Length = 0) Then
            AddError(e.Row, r.Table.Columns("MatrixMedium"), EddErrors.MatrixAndMediumNotValid)
        Else
            RemoveError(e.Row, r.Table.Columns("MatrixMedium"), EddErrors.MatrixAndMediumNotValid)
        End If

        r = Nothing
    End Sub

    ''' <summary>
    ''' For the QC categories duplicate, serial_dilution, spike and spike_duplicate, exactly one of
    ''' OriginalClientSampleID and OriginalLabSampleID must be set. When neither or both are
    ''' present, the error is added on OriginalClientSampleID. Example: category "Spike" with both
    ''' IDs present adds the error, while the same row with only the lab ID removes it.
    ''' </summary>
    Private Sub ERR03(ByVal e As System.Data.DataColumnChangeEventArgs)
        Dim r As DataRow = e.Row

        If Not r.IsNull("QCCategory") Then
            ' Lower-casing makes the category match case-insensitive, so "DUPLICATE" and
            ' "Spike_Duplicate" are treated the same as their lower-case forms.
            Dim qcCategory As String = r("QCCategory").ToString().ToLower()

            If qcCategory = "duplicate" OrElse qcCategory = "serial_dilution" OrElse qcCategory = "spike" OrElse qcCategory = "spike_duplicate" Then
                If r.IsNull("OriginalClientSampleID") AndAlso r.IsNull("OriginalLabSampleID") Then
                    AddError(e.Row, r.Table.Columns("OriginalClientSampleID"), EddErrors.OriginalSampleRequiredForQCType)
                ElseIf Not r.IsNull("OriginalClientSampleID") AndAlso Not r.IsNull("OriginalLabSampleID") Then
                    AddError(e.Row, r.Table.Columns("OriginalClientSampleID"), EddErrors.OriginalSampleRequiredForQCType)
                Else
                    RemoveError(e.Row, r.Table.Columns("OriginalClientSampleID"), EddErrors.OriginalSampleRequiredForQCType)
                End If
            Else
                ' Any other category, or no category at all, needs no original reference, so an
                ' error left from an earlier value is cleared.
                RemoveError(e.Row, r.Table.Columns("OriginalClientSampleID"), EddErrors.OriginalSampleRequiredForQCType)
            End If
        Else
            RemoveError(e.Row, r.Table.Columns("OriginalClientSampleID"), EddErrors.OriginalSampleRequiredForQCType)
        End If

        r = Nothing
    End Sub

End Class
