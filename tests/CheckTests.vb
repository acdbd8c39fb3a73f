''' <summary>Registration, the checks of every table, MatrixMedium, the re-check after loading and the error texts.</summary>
Public Class CheckTests
    ''' <summary>
    ''' The SEDD text holds one complete and one incomplete element of each kind. The test expects
    ''' error codes only on the incomplete elements' cells, so every complete row must end up with
    ''' no codes at all.
    ''' </summary>
    <Fact>
    Public Sub LoadedFileHasTheExpectedCodesOnTheirCellsAndNoneOnGoodRows()
        Dim host As Host = LoadXml("<SEDD>" &
            "<Header><LabID>L1</LabID><LabName>Lab One</LabName></Header>" &
            "<Header><LabID>L2</LabID></Header>" &
            "<SamplePlusCharacteristics><ClientSampleID>MW-1</ClientSampleID><MatrixID>GW</MatrixID></SamplePlusCharacteristics>" &
            "<SamplePlusCharacteristics><ClientSampleID>MW-2</ClientSampleID><MatrixID>GW</MatrixID><MatrixMedium>Solid</MatrixMedium></SamplePlusCharacteristics>" &
            "<SamplePlusCharacteristics><ClientSampleID>MW-3</ClientSampleID><QCCategory>Spike</QCCategory></SamplePlusCharacteristics>" &
            "<ReportedResults><ClientSampleID>MW-1</ClientSampleID><RR_Result>5</RR_Result><RR_ResultUnits>ug/L</RR_ResultUnits></ReportedResults>" &
            "<ReportedResults><ClientSampleID>MW-1</ClientSampleID><RR_Result>5</RR_Result></ReportedResults>" &
            "</SEDD>")
        ' The expected entries keep document order. Code 23 has no named member in EddErrors, so
        ' it appears as a number, while the host's codes appear by their names.
        Assert.Equal({"Header row 2 LabName: 23",
                      "SamplePlusCharacteristics row 2 MatrixMedium: MatrixAndMediumNotValid",
                      "SamplePlusCharacteristics row 3 OriginalClientSampleID: OriginalSampleRequiredForQCType",
                      "ReportedResults row 2 RR_ResultUnits: UnitsMustBeIncludedWithTheirValueData"}, ErrorCells(host))
    End Sub

    ''' <summary>
    ''' MatrixMedium's allowed values are checked on every table that has a MatrixID column, and a
    ''' column outside that set is checked to stay unrestricted.
    ''' </summary>
    <Fact>
    Public Sub RegistrationGivesEveryMatrixMediumColumnTheSchemasMedia()
        Dim host As New Host()
        Dim withMatrix = host.Efd.Tables.Cast(Of DataTable)().Where(Function(t) t.Columns.Contains("MatrixID")).ToList()
        ' Eight tables carry MatrixID, so a table gaining or losing that column changes this
        ' count.
        Assert.Equal(8, withMatrix.Count)
        For Each table As DataTable In withMatrix
            ' EddEnumeration is a List(Of String), so the comparison checks the media's order as
            ' well as their values.
            Assert.Equal({"Water", "Solid", "Air"}, CType(table.Columns("MatrixMedium"), EddColumn).Enumeration)
        Next
        ' A Nothing Enumeration means the column takes any value, which shows registration touches
        ' only the MatrixID tables.
        Assert.Null(CType(host.Efd.Tables("Header").Columns("LabID"), EddColumn).Enumeration)
    End Sub

    <Fact>
    Public Sub MatrixIDFillsMatrixMediumAndAMismatchIsFlagged()
        Dim host As New Host()
        ' MatrixID SE overrides the earlier MatrixMedium of Gas. The medium becomes Solid and no
        ' code is left on it.
        Dim row As DataRow = AddRow(host, "SamplePlusCharacteristics", "MatrixMedium=Gas", "MatrixID=SE")
        Assert.Equal("Solid", CStr(row("MatrixMedium")))
        Assert.Empty(Codes(host, row, "MatrixMedium"))
        ' An unknown MatrixID leaves MatrixMedium empty instead of keeping the old medium.
        row("MatrixID") = "XX"
        Assert.True(row.IsNull("MatrixMedium"))
        row("MatrixID") = "AIR"
        row("MatrixMedium") = "Water"
        ' AIR with Water is a mismatch, so the cell gets exactly one code.
        Assert.Equal({EddErrors.MatrixAndMediumNotValid}, Codes(host, row, "MatrixMedium"))
        row("MatrixMedium") = "Slush"
        ' Slush adds InvalidValue after the mismatch code. GetErrors returns codes in the order
        ' they were added, and AddError keeps each code only once.
        Assert.Equal({EddErrors.MatrixAndMediumNotValid, EddErrors.InvalidValue}, Codes(host, row, "MatrixMedium"))
        row("MatrixID") = "GW"
        ' GW agrees with Water, so both codes are dropped together through RemoveError.
        Assert.Empty(Codes(host, row, "MatrixMedium"))
    End Sub

    ''' <summary>
    ''' The first sample's original, MW-1, appears only in a later row, so it must pass. MW-9 exists
    ''' nowhere, so it must get ForeignKeyError. The first result therefore depends on the check
    ''' running again once all rows are present.
    ''' </summary>
    <Fact>
    Public Sub OriginalClientSampleIDIsCheckedAgainstAllRowsOnceLoaded()
        Dim host As Host = LoadXml("<SEDD>" &
            "<SamplePlusCharacteristics><ClientSampleID>MW-1-DUP</ClientSampleID><OriginalClientSampleID>MW-1</OriginalClientSampleID></SamplePlusCharacteristics>" &
            "<SamplePlusCharacteristics><ClientSampleID>MW-2-DUP</ClientSampleID><OriginalClientSampleID>MW-9</OriginalClientSampleID></SamplePlusCharacteristics>" &
            "<SamplePlusCharacteristics><ClientSampleID>MW-1</ClientSampleID></SamplePlusCharacteristics>" &
            "</SEDD>")
        Dim samples As DataTable = host.Efd.Tables("SamplePlusCharacteristics")
        Assert.Empty(Codes(host, samples.Rows(0), "OriginalClientSampleID"))
        Assert.Equal({EddErrors.ForeignKeyError}, Codes(host, samples.Rows(1), "OriginalClientSampleID"))
    End Sub

    <Fact>
    Public Sub ErrorMessageExplainsFormatCodesAndLeavesOthersToTheBase()
        Dim handler As New SEDDHandler()
        ' Code 20 has no named member and is reached through CType. Its text comes from the
        ' handler itself.
        Assert.Equal("If ShippingBatch is populated then CustodyID is required.", handler.ErrorMessage(CType(20, EddErrors)))
        Assert.StartsWith("Value must be 'USEPA_CLP'", handler.ErrorMessage(EddErrors.ERR01))
        ' The base turns a name into words by adding a space before each capital that follows a
        ' lowercase letter. ForeignKeyError therefore becomes "Foreign Key Error."
        Assert.Equal("Foreign Key Error.", handler.ErrorMessage(EddErrors.ForeignKeyError))
        ' The name ERR66 starts with ERR, so the base writes "Error " plus the number 66 plus a
        ' period.
        Assert.Equal("Error 66.", handler.ErrorMessage(EddErrors.ERR66))
    End Sub

    <Fact>
    Public Sub SampleRulesTakeTheISM012Or8260BBranchAndClearOnceMended()
        Dim host As New Host()
        Dim row As DataRow = AddRow(host, "SamplePlusCharacteristics", "ClientMethodID=ISM01.2", "QCType=Field_Sample")
        ' ISM01.2 with a Field_Sample gives ERR66 on ClientMethodType. Switching to 8260B replaces
        ' it with ERR15, and a valid type clears the cell.
        Assert.Equal({EddErrors.ERR66}, Codes(host, row, "ClientMethodType"))
        row("ClientMethodID") = "8260B"
        Assert.Equal({EddErrors.ERR15}, Codes(host, row, "ClientMethodType"))
        row("ClientMethodType") = "GCMS_Internal_Standard"
        Assert.Empty(Codes(host, row, "ClientMethodType"))
    End Sub

    <Fact>
    Public Sub ISM012ListsPostDigestionSpikeButNotAnUnlistedType()
        Dim host As New Host()
        Dim listed As DataRow = AddRow(host, "SamplePlusCharacteristics", "ClientMethodID=ISM01.2", "QCType=Post_Digestion_Spike")
        Dim unlisted As DataRow = AddRow(host, "SamplePlusCharacteristics", "ClientMethodID=ISM01.2", "QCType=Trip_Blank")
        ' Post_Digestion_Spike is one of ISM01.2's listed types and gets ERR01. Trip_Blank is not
        ' listed and gets no code.
        Assert.Equal({EddErrors.ERR01}, Codes(host, listed, "ClientMethodSource"))
        Assert.Empty(Codes(host, unlisted, "ClientMethodSource"))
    End Sub

    <Fact>
    Public Sub SerialDilutionNeedsExactlyOneOriginalSample()
        Dim host As New Host()
        Dim row As DataRow = AddRow(host, "SamplePlusCharacteristics", "QCCategory=Serial_Dilution")
        ' A serial dilution needs one original sample, either a lab ID or a client ID. Giving none
        ' raises the code, giving one clears it, and giving both raises it again.
        Assert.Equal({EddErrors.OriginalSampleRequiredForQCType}, Codes(host, row, "OriginalClientSampleID"))
        row("OriginalLabSampleID") = "L-1"
        Assert.Empty(Codes(host, row, "OriginalClientSampleID"))
        row("OriginalClientSampleID") = "MW-1"
        Assert.Contains(EddErrors.OriginalSampleRequiredForQCType, Codes(host, row, "OriginalClientSampleID"))
    End Sub

    <Fact>
    Public Sub HeatedPurgeIsRequiredFor8260BAnalysesOnly()
        Dim host As New Host()
        Dim gcms As DataRow = AddRow(host, "AnalysisAnalytes", "A_ClientMethodID=8260B", "QCType=Field_Sample")
        Dim metals As DataRow = AddRow(host, "AnalysisAnalytes", "A_ClientMethodID=ISM01.2", "QCType=Field_Sample")
        Dim prep As DataRow = AddRow(host, "PrepPlusCleanCharacteristics", "A_PPC_ClientMethodID=8260B", "QCType=Field_Sample")
        ' A_HeatedPurge is required for 8260B only, and the rule reaches the prepared-sample table
        ' through its own A_PPC_ column.
        Assert.Equal({EddErrors.ERR66}, Codes(host, gcms, "A_HeatedPurge"))
        Assert.Empty(Codes(host, metals, "A_HeatedPurge"))
        Assert.Equal({EddErrors.ERR66}, Codes(host, prep, "A_HeatedPurge"))
    End Sub

    <Fact>
    Public Sub PrefixedColumnsReachTheirRules()
        Dim host As New Host()
        Dim prep As DataRow = AddRow(host, "PrepPlusCleanCharacteristics", "A_PPC_ClientMethodID=ISM01.2", "QCType=Field_Sample")
        ' Each table prefixes its columns differently (A_PPC_, H_, A_A_, A_). These assertions
        ' show that a prefixed column still reaches the same rule as its plain name.
        Assert.Equal({CType(14, EddErrors)}, Codes(host, prep, "A_PPC_PreparationType"))
        Assert.Equal({EddErrors.WarnUnanticipatedValue}, Codes(host, prep, "A_PPC_Analyst"))
        prep("A_PPC_PreparationType") = "Manual"
        Assert.Empty(Codes(host, prep, "A_PPC_PreparationType"))

        Dim handling As DataRow = AddRow(host, "HandlingCharacteristics", "H_ClientMethodID=8260B", "QCType=Field_Sample", "QCLinkage=HandlingBatch")
        Assert.Equal({EddErrors.LogicalOrContextualError}, Codes(host, handling, "H_HandledDate"))
        Assert.Equal({EddErrors.LogicalOrContextualError}, Codes(host, handling, "H_HandlingType"))
        Assert.Equal({EddErrors.ERR66}, Codes(host, handling, "H_LabName"))

        Dim analyte As DataRow = AddRow(host, "AnalysisAnalytes", "A_ClientMethodID=ISM01.2", "QCType=Field_Sample", "A_A_Result=5")
        Assert.Equal({EddErrors.ERR66}, Codes(host, analyte, "A_A_LotNumber"))
        Assert.Equal({EddErrors.UnitsMustBeIncludedWithTheirValueData}, Codes(host, analyte, "A_A_ResultUnits"))
        analyte("A_A_ResultUnits") = "mg/kg"
        Assert.Empty(Codes(host, analyte, "A_A_ResultUnits"))

        Dim analysis As DataRow = AddRow(host, "AnalysisAnalyteGroups", "A_ClientMethodID=8260B", "QCType=Field_Sample")
        Assert.Equal({EddErrors.WarnUnanticipatedValue}, Codes(host, analysis, "A_DilutionFactor"))
        For Each table As String In {"AnalysisGroupAnalytes", "AnalysisGroupAnalyteGroups"}
            Dim group As DataRow = AddRow(host, table, "ClientMethodID=8260B", "QCType=Field_Sample")
            Assert.Equal({EddErrors.ERR66}, Codes(host, group, "LabSampleID"))
        Next
    End Sub

    <Fact>
    Public Sub ReportedResultsAndHeaderRules()
        Dim host As New Host()
        Dim spike As DataRow = AddRow(host, "ReportedResults", "ClientMethodID=8260B", "QCType=Matrix_Spike", "RR_ResultType==", "RR_LabQualifiers=U")
        ' A Matrix_Spike needs a percent recovery. Code 25 on the result clears once the result
        ' type becomes Not_Detected.
        Assert.Equal({EddErrors.RequiredValueMissing}, Codes(host, spike, "RR_PercentRecovery"))
        Assert.Equal({CType(25, EddErrors)}, Codes(host, spike, "RR_Result"))
        spike("RR_ResultType") = "Not_Detected"
        Assert.Empty(Codes(host, spike, "RR_Result"))
        ' Clearing the lab qualifiers to DBNull raises code 26 on that column.
        spike("RR_LabQualifiers") = DBNull.Value
        Assert.Equal({CType(26, EddErrors)}, Codes(host, spike, "RR_LabQualifiers"))
        Dim duplicate As DataRow = AddRow(host, "ReportedResults", "ClientMethodID=8260B", "QCType=Laboratory_Control_Sample_Duplicate")
        ' A duplicate QC type requires the RPD value and its high limit, and it flags the limit
        ' type with ERR66.
        Assert.Equal({EddErrors.RequiredValueMissing}, Codes(host, duplicate, "RR_RPD"))
        Assert.Equal({EddErrors.RequiredValueMissing}, Codes(host, duplicate, "RR_RPDLimitHigh"))
        Assert.Equal({EddErrors.ERR66}, Codes(host, duplicate, "RR_RPDLimitType"))

        Dim header As DataRow = AddRow(host, "Header", "ClientName=Client")
        ' When a client name is given, ClientID becomes required (code 23). Filling it in removes
        ' the code.
        Assert.Equal({CType(23, EddErrors)}, Codes(host, header, "ClientID"))
        header("ClientID") = "C1"
        Assert.Empty(Codes(host, header, "ClientID"))
    End Sub
End Class
