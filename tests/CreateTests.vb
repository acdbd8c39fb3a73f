''' <summary>Creating target records through the handler's look-ups, values and conditions.</summary>
Public Class CreateTests
    <Fact>
    Public Sub EveryResultLandsOnTheTestOfItsOwnSampleAndLevel()
        ' MW-1 is an unfiltered Duplicate and MW-2 a filtered Blank, and each other section adds
        ' one row against one of them. The second MW-1 analysis has a later date, a dilution type
        ' and the non-numeric result "<1", so results are read from every section.
        Dim host As Host = LoadXml("<SEDD>" &
            "<SamplePlusCharacteristics><ClientSampleID>MW-1</ClientSampleID><CollectedDate>03/15/2020</CollectedDate><ClientMethodID>8260B</ClientMethodID><Filtered>No</Filtered><QCCategory>Duplicate</QCCategory><CharacteristicType>pH</CharacteristicType><CharacteristicValue>7</CharacteristicValue></SamplePlusCharacteristics>" &
            "<SamplePlusCharacteristics><ClientSampleID>MW-2</ClientSampleID><CollectedDate>03/15/2020</CollectedDate><ClientMethodID>8260B</ClientMethodID><Filtered>Yes</Filtered><QCCategory>Blank</QCCategory></SamplePlusCharacteristics>" &
            "<ReportedResults><ClientSampleID>MW-2</ClientSampleID><ClientMethodID>8260B</ClientMethodID><Filtered>Yes</Filtered><RR_AnalyteName>Benzene</RR_AnalyteName><RR_Result>1</RR_Result></ReportedResults>" &
            "<PrepPlusCleanCharacteristics><ClientSampleID>MW-1</ClientSampleID><A_PPC_ClientMethodID>5030B</A_PPC_ClientMethodID><Filtered>No</Filtered><A_PPC_C_CharacteristicType>Volume</A_PPC_C_CharacteristicType><A_PPC_C_CharacteristicValue>5</A_PPC_C_CharacteristicValue></PrepPlusCleanCharacteristics>" &
            "<HandlingCharacteristics><ClientSampleID>MW-2</ClientSampleID><H_ClientMethodID>8260B</H_ClientMethodID><Filtered>Yes</Filtered><H_C_CharacteristicType>Temperature</H_C_CharacteristicType><H_C_CharacteristicValue>4</H_C_CharacteristicValue></HandlingCharacteristics>" &
            "<AnalysisAnalytes><ClientSampleID>MW-1</ClientSampleID><A_ClientMethodID>8260B</A_ClientMethodID><Filtered>No</Filtered><A_AnalyzedDate>03/18/2020 11:00:00</A_AnalyzedDate><A_AnalysisType>Initial</A_AnalysisType><A_A_AnalyteName>Benzene</A_A_AnalyteName><A_A_Result>5.2</A_A_Result><A_A_PercentRecovery>98</A_A_PercentRecovery><A_A_LotNumber>LOT-1</A_A_LotNumber></AnalysisAnalytes>" &
            "<AnalysisAnalytes><ClientSampleID>MW-1</ClientSampleID><A_ClientMethodID>8260B</A_ClientMethodID><Filtered>No</Filtered><A_AnalyzedDate>03/19/2020 11:00:00</A_AnalyzedDate><A_AnalysisType>Dilution-01</A_AnalysisType><A_A_AnalyteName>Benzene</A_A_AnalyteName><A_A_Result>&lt;1</A_A_Result></AnalysisAnalytes>" &
            "<AnalysisGroupAnalytes><ClientSampleID>MW-2</ClientSampleID><ClientMethodID>8260B</ClientMethodID><Filtered>Yes</Filtered><AG_AnalysisType>Initial</AG_AnalysisType><AG_A_AnalyteName>Toluene</AG_A_AnalyteName><AG_A_Result>2</AG_A_Result></AnalysisGroupAnalytes>" &
            "<AnalysisGroupAnalyteGroups><ClientSampleID>MW-2</ClientSampleID><ClientMethodID>8260B</ClientMethodID><Filtered>Yes</Filtered><AG_AnalysisType>Initial</AG_AnalysisType><AG_AG_AnalyteName>BTEX</AG_AG_AnalyteName><AG_AG_Result>3</AG_AG_Result></AnalysisGroupAnalyteGroups>" &
            "</SEDD>")
        ' Create returns a new target DataSet built from the loaded rows. This test reads only
        ' dt_result, dt_test, dt_sample, dt_field_sample and dt_test_parameter from it.
        Dim target As DataSet = host.Create()
        Dim results = target.Tables("dt_result").Rows.Cast(Of DataRow)().Select(Function(r)
            ' Each result is traced through its test_id to a dt_test row, then through that test's
            ' sample_id to a dt_sample row. Indexing with (0) throws when no row matches, so a
            ' result that points at a missing test or sample fails here.
            Dim test As DataRow = target.Tables("dt_test").Select("test_id = " & CInt(r("test_id")))(0)
            Dim sample As DataRow = target.Tables("dt_sample").Select("sample_id = " & CInt(test("sample_id")))(0)
            ' Joining the fields into one string lets a single assertion check, for every result,
            ' the name, value, qc flag, sample code, method, fraction, test type and analysis
            ' date, in the order Create wrote them.
            Return String.Join("|", r("name"), r("value"), r("qc"), sample("sys_sample_code"), test("analytic_method"), test("fraction"), test("test_type"), CDate(test("analysis_date")).ToString("yyyy-MM-dd"))
        End Function)
        ' Filtered No becomes fraction T and Yes becomes D. A characteristic row is named from its
        ' table prefix plus the type, and that prefix is its test type. The prep row keeps its own
        ' method, 5030B. Analysis types are lower-cased, so Dilution-01 gives dilution1. "<1"
        ' leaves the value empty, and a percent recovery gives qc True. Undated tests carry
        ' 1900-01-01. MW-2's sample row has no characteristic, so it yields no result.
        Assert.Equal({"SPM.C.CharacteristicType.pH|7||MW-1|8260B|T|SPM|1900-01-01",
                      "Benzene|1|False|MW-2|8260B|D|SPM|1900-01-01",
                      "SPM.A.PPC.C.CharacteristicType.Volume|5||MW-1|5030B|T|SPM.A.PPC|1900-01-01",
                      "SPM.H.C.CharacteristicType.Temperature|4||MW-2|8260B|D|SPM.H|1900-01-01",
                      "Benzene|5.2|True|MW-1|8260B|T|initial|2020-03-18",
                      "Benzene||False|MW-1|8260B|T|dilution1|2020-03-19",
                      "Toluene|2||MW-2|8260B|D|initial|1900-01-01",
                      "BTEX|3||MW-2|8260B|D|initial|1900-01-01"}, results)
        ' Only MW-1, the Duplicate, gets a field-sample row; the Blank MW-2 does not, which
        ' matches CreateFieldSample below.
        Assert.Equal({"1"}, target.Tables("dt_field_sample").Rows.Cast(Of DataRow)().Select(Function(r) r("sample_id").ToString()))
        Dim parameters = target.Tables("dt_test_parameter").Rows.Cast(Of DataRow)().Select(Function(r) r("param_code").ToString()).ToList()
        ' A_A_LotNumber is filled in the first analysis row and becomes a test parameter, while
        ' A_A_PeakID is empty in every row and does not.
        Assert.Contains("A_A_LotNumber", parameters)
        Assert.DoesNotContain("A_A_PeakID", parameters)
    End Sub

    ''' <summary>A target DataSet with two samples and two tests, the rows that the look-ups filter.</summary>
    Private Shared Function Target() As DataSet
        ' Both tests share method, date and fraction and differ only in their sample, so a look-up
        ' has to go through the sample code.
        Dim ds As New DataSet()
        Dim samples As DataTable = ds.Tables.Add("dt_sample")
        samples.Columns.Add("sample_id", GetType(Integer))
        samples.Columns.Add("sys_sample_code")
        samples.Rows.Add(7, "MW-1")
        ' This code holds a single quote, and the assertions below expect the look-ups to match it
        ' as text.
        samples.Rows.Add(8, "MW-1'A")
        Dim tests As DataTable = ds.Tables.Add("dt_test")
        For Each column As String In {"test_id", "sample_id", "analytic_method", "analysis_date", "fraction", "column_number", "test_type"}
            ' Columns ending in _id are Integer, analysis_date is Date and the rest are String, so
            ' test_id and sample_id compare as numbers in filters.
            tests.Columns.Add(column, If(column.EndsWith("_id"), GetType(Integer), If(column = "analysis_date", GetType(Date), GetType(String))))
        Next
        ' Both tests use 1900-01-01, the date that a test without an analysis date carries.
        tests.Rows.Add(70, 7, "8260B", #1/1/1900#, "T", "NA", "SPM")
        tests.Rows.Add(80, 8, "8260B", #1/1/1900#, "T", "NA", "SPM")
        Dim remap As DataTable = ds.Tables.Add("rt_remap")
        For Each column As String In {"remap_code", "target_column", "external_value", "internal_value"}
            remap.Columns.Add(column)
        Next
        ' The OTHER row has the same target column as the SEDD row, so the Remap test can show
        ' that remaps filed under another code are not applied.
        remap.Rows.Add("SEDD", "fraction", "No", "T")
        remap.Rows.Add("OTHER", "fraction", "Yes", "X")
        ' dt_result has no columns; it exists so that NewRow gives a result row belonging to this
        ' DataSet.
        ds.Tables.Add("dt_result")
        Return ds
    End Function

    <Fact>
    Public Sub LookUpsFilterOncePerKeyAndGiveMinusOneForNoRow()
        Dim host As New Host()
        Dim ds As DataSet = Target()
        ' ds reaches the handler only through this result row, so the look-ups find dt_sample,
        ' dt_test and rt_remap through its DataSet.
        Dim result As DataRow = ds.Tables("dt_result").NewRow()
        Dim row As DataRow = AddRow(host, "SamplePlusCharacteristics", "ClientMethodID=8260B", "Filtered=No")
        ' The row has no ClientSampleID yet, so no sample matches and the look-up gives -1.
        Assert.Equal(-1, host.Handler.GetSampleID(row, result))
        row("ClientSampleID") = "MW-1"
        ' MW-1 maps to sample 7, and that sample's 8260B test is 70.
        Assert.Equal(70, host.Handler.GetSamplePlusMethodTestID(row, result))
        ds.Tables("dt_test").DefaultView.RowFilter = "test_id = 0"
        ' With the default view hiding every test, the same key still gives 70, and the next line
        ' shows that the look-up leaves the view's RowFilter as it was.
        Assert.Equal(70, host.Handler.GetSamplePlusMethodTestID(row, result))
        Assert.Equal("test_id = 0", ds.Tables("dt_test").DefaultView.RowFilter)
        row("ClientSampleID") = "MW-1'A"
        ' The quote in MW-1'A does not break the filter: it finds sample 8 and then test 80.
        Assert.Equal(8, host.Handler.GetSampleID(row, result))
        Assert.Equal(80, host.Handler.GetSamplePlusMethodTestID(row, result))
        row("ClientMethodID") = "6010C"
        ' No test has method 6010C, so the look-up gives -1.
        Assert.Equal(-1, host.Handler.GetSamplePlusMethodTestID(row, result))
        row("ClientSampleID") = "MW-9"
        Assert.Equal(-1, host.Handler.GetSampleID(row, result))
        Dim undated As DataRow = AddRow(host, "AnalysisAnalytes", "ClientSampleID=MW-1", "A_ClientMethodID=8260B", "Filtered=No")
        ' An analysis row with no A_AnalyzedDate still finds test 70, which is stored with the
        ' 1900-01-01 date.
        Assert.Equal(70, host.Handler.GetAnalysisTestID(undated, result))
    End Sub

    <Fact>
    Public Sub RemapTranslatesUnderTheHandlersRemapCode()
        Dim host As New Host()
        Dim ds As DataSet = Target()
        Dim result As DataRow = ds.Tables("dt_result").NewRow()
        Dim row As DataRow = AddRow(host, "SamplePlusCharacteristics", "Filtered=No")
        ' No maps to T through the SEDD remap row for fraction.
        Assert.Equal("T", host.Handler.Remap("No", "Filtered", row, "fraction", result))
        ' Yes is remapped only under the OTHER code, so it comes back unchanged.
        Assert.Equal("Yes", host.Handler.Remap("Yes", "Filtered", row, "fraction", result))
        ' No remap rows exist for test_type, so the value passes through unchanged.
        Assert.Equal("No", host.Handler.Remap("No", "Filtered", row, "test_type", result))
    End Sub

    <Fact>
    Public Sub SampleValuesAndConditions()
        Dim host As New Host()
        Dim duplicate As DataRow = AddRow(host, "SamplePlusCharacteristics", "QCCategory=Duplicate", "Composite=Yes", "OriginalLabSampleID=L-1")
        Dim fieldBlank As DataRow = AddRow(host, "SamplePlusCharacteristics", "QCCategory=Field_Blank", "Composite=no", "OriginalClientSampleID=MW-1", "OriginalLabSampleID=L-1")
        Dim blank As DataRow = AddRow(host, "SamplePlusCharacteristics", "QCCategory=Blank", "Composite=Y")
        ' Duplicate and Field_Blank rows get field samples; a plain Blank does not.
        Assert.True(host.Handler.CreateFieldSample(duplicate))
        Assert.True(host.Handler.CreateFieldSample(fieldBlank))
        Assert.False(host.Handler.CreateFieldSample(blank))
        ' Composite is reduced to Y or N: Yes and Y both give Y, and the lower-case no gives N.
        Assert.Equal({"Y", "N", "Y"}, {duplicate, fieldBlank, blank}.Select(Function(r) CStr(host.Handler.GetComposite(r))))
        ' The parent code is OriginalClientSampleID when present, as for the field blank, and
        ' otherwise OriginalLabSampleID, as for the duplicate. With neither, it is DBNull.
        Assert.Equal({"L-1", "MW-1"}, {duplicate, fieldBlank}.Select(Function(r) CStr(host.Handler.GetParentSampleCode(r))))
        Assert.Equal(Of Object)(DBNull.Value, host.Handler.GetParentSampleCode(blank))
        ' HasQCCategory is true for the Blank row, and HasCollectedEndDate is false because the
        ' row has no end date.
        Assert.True(host.Handler.HasQCCategory(blank))
        Assert.False(host.Handler.HasCollectedEndDate(blank))
    End Sub

    <Fact>
    Public Sub NumericResultsCharacteristicTypesAndQCPerTable()
        Dim host As New Host()
        Dim analyte As DataRow = AddRow(host, "AnalysisAnalytes", "A_A_Result=5.2", "A_A_RPD=4")
        Dim groupAnalyte As DataRow = AddRow(host, "AnalysisGroupAnalytes", "AG_A_Result=<1")
        Dim groupGroup As DataRow = AddRow(host, "AnalysisGroupAnalyteGroups", "AG_AG_Result=3")
        Dim reported As DataRow = AddRow(host, "ReportedResults", "RR_PercentRecovery=97")
        Dim plain As DataRow = AddRow(host, "ReportedResults", "RR_Result=3")
        ' Each table's own result column is read. A_A_Result and AG_AG_Result come back as their
        ' text, while "<1" in AG_A_Result is not a number and gives DBNull.
        Assert.Equal(Of Object)("5.2", host.Handler.GetNumericResult(analyte))
        Assert.Equal(Of Object)(DBNull.Value, host.Handler.GetNumericResult(groupAnalyte))
        Assert.Equal(Of Object)("3", host.Handler.GetNumericResult(groupGroup))
        ' A QC value such as A_A_RPD or RR_PercentRecovery makes HasQC true, while a row holding
        ' only a result has none.
        Assert.True(host.Handler.HasQC(analyte, Nothing))
        Assert.True(host.Handler.HasQC(reported, Nothing))
        Assert.False(host.Handler.HasQC(plain, Nothing))

        Dim sample As DataRow = AddRow(host, "SamplePlusCharacteristics", "CharacteristicType=pH", "CharacteristicValue=7.1")
        Dim prep As DataRow = AddRow(host, "PrepPlusCleanCharacteristics", "A_PPC_C_CharacteristicType=Volume", "A_PPC_C_CharacteristicValue=n/a")
        Dim handling As DataRow = AddRow(host, "HandlingCharacteristics", "H_C_CharacteristicType=Temperature", "H_C_CharacteristicValue=4")
        ' Each name starts with SPM and follows the table's characteristic column; for example,
        ' H_C_CharacteristicType with Temperature gives SPM.H.C.CharacteristicType.Temperature,
        ' while the sample table adds a plain C.
        Assert.Equal({"SPM.C.CharacteristicType.pH", "SPM.A.PPC.C.CharacteristicType.Volume", "SPM.H.C.CharacteristicType.Temperature"},
                     {sample, prep, handling}.Select(Function(r) host.Handler.GetCharacteristicType(r)))
        ' Numeric values come back as text. n/a is not numeric, and what is returned for it is not
        ' a String, so TryCast gives Nothing.
        Assert.Equal({"7.1", Nothing, "4"}, {sample, prep, handling}.Select(Function(r) TryCast(host.Handler.GetNumericCharacteristicValue(r), String)))
    End Sub
End Class
