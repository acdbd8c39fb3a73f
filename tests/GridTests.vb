''' <summary>Grid edits: the handler refreshes the cells that depend on the edited one.</summary>
Public Class GridTests
    ''' <summary>
    ''' These are the cells refreshed after an analysis method or QCType edit, in order: these
    ''' sample and method cells first, then AnalysisCells, then AnalyteCells.
    ''' </summary>
    Private Shared ReadOnly SamplePlusMethodCells As String() = {"ClientID", "A_ClientMethodSource", "ClientMethodType", "A_ClientMethodVersion", "CollectedDate",
        "CustodyID", "LabContract", "A_LabName", "LabReceiptDate", "LabReportingBatch", "LabSampleID", "MatrixMedium", "MethodBatch", "A_MethodID",
        "MethodLevel", "A_MethodSource", "MethodType", "A_MethodVersion", "OriginalClientSampleID", "OriginalLabSampleID", "Preservative", "ProjectID",
        "ProjectName", "QCCategory", "QCLinkage", "Quarantine"}
    Private Shared ReadOnly AnalysisCells As String() = {"A_AliquotAmount", "A_Analyst", "A_AnalyzedAmount", "A_DilutionFactor", "A_HeatedPurge",
        "A_InstrumentID", "A_LabFileID", "A_ResultBasis"}
    Private Shared ReadOnly AnalyteCells As String() = {"A_A_AnalyteName", "A_A_AnalyteNameContext", "A_A_ClientAnalyteName", "A_A_DetectionLimitType",
        "A_A_ExpectedResult", "A_A_LotNumber", "A_A_PeakID", "A_A_PercentRecovery", "A_A_PercentRecoveryLimitHigh", "A_A_PercentRecoveryLimitLow",
        "A_A_PercentRecoveryLimitType", "A_A_QuantitationLimit", "A_A_QuantitationLimitType", "A_A_StandardSource"}

    <Fact>
    Public Sub EditingTheAnalysisMethodOrQCTypeRefreshesItsDependentCells()
        Dim host As New Host()
        Dim row As DataRow = AddRow(host, "AnalysisAnalytes", "A_ClientMethodID=8260B", "QCType=Field_Sample", "A_A_LotNumber=LOT-1")
        ' Both edits must refresh exactly the same cells in the same order, so the list is cleared
        ' before each edit.
        For Each column As String In {"A_ClientMethodID", "QCType"}
            host.Refreshed.Clear()
            host.Edit("AnalysisAnalytes", 1, column, If(column = "QCType", "Duplicate", "ISM01.2"))
            Assert.Equal(SamplePlusMethodCells.Concat(AnalysisCells).Concat(AnalyteCells), host.Refreshed)
        Next
        ' With the lot number filled, no codes are reported. Emptying it gives ERR66 both on that
        ' cell and on A_A_ClientAnalyteName.
        Assert.Empty(Codes(host, row, "A_A_LotNumber"))
        row("A_A_LotNumber") = DBNull.Value
        Assert.Equal({EddErrors.ERR66}, Codes(host, row, "A_A_LotNumber"))
        Assert.Equal({EddErrors.ERR66}, Codes(host, row, "A_A_ClientAnalyteName"))
    End Sub

    <Fact>
    Public Sub EditingOneCellRefreshesOnlyItsPartners()
        Dim host As New Host()
        AddRow(host, "SamplePlusCharacteristics", "ClientSampleID=MW-1")
        AddRow(host, "Header", "LabID=L1")
        ' An OriginalClientSampleID edit refreshes only OriginalLabSampleID, the other parent
        ' code.
        host.Edit("SamplePlusCharacteristics", 1, "OriginalClientSampleID", "MW-9")
        Assert.Equal({"OriginalLabSampleID"}, host.Refreshed)
        host.Refreshed.Clear()
        ' A LabName edit refreshes only LabID, and afterwards the Header row has no error lines.
        host.Edit("Header", 1, "LabName", "Lab One")
        Assert.Equal({"LabID"}, host.Refreshed)
        Assert.Empty(host.ErrorLines().Where(Function(line) line.StartsWith("Header")))
        AddRow(host, "ReportedResults", "ClientSampleID=MW-1")
        host.Refreshed.Clear()
        ' A result type edit refreshes RR_Result and then RR_LabQualifiers.
        host.Edit("ReportedResults", 1, "RR_ResultType", "=")
        Assert.Equal({"RR_Result", "RR_LabQualifiers"}, host.Refreshed)
    End Sub
End Class
