''' <summary>The typed DataSet SEDD: its tables, typed rows, events and XML.</summary>
Public Class DataSetTests
    ''' <summary>
    ''' Calls a typed Add...Row(value, value, ...) with the named values, "x" for a column
    ''' that allows no null, and defaults for the rest.
    ''' </summary>
    Private Shared Function AddTypedRow(ByVal table As DataTable, ByVal values As Dictionary(Of String, Object)) As DataRow
        ' A typed table has one Add…Row overload that takes a whole row and one that takes each
        ' column value; requiring more than one parameter picks the second.
        Dim add As Reflection.MethodInfo = table.GetType().GetMethods().First(Function(m) m.Name = "Add" & table.TableName & "Row" AndAlso m.GetParameters().Length > 1)
        ' Parameter names match column names. An unnamed nullable column gets Nothing, which
        ' Invoke passes as the parameter type's default, and an unnamed required column gets "x".
        Dim args As Object() = add.GetParameters().Select(Function(p) If(values.ContainsKey(p.Name), values(p.Name), If(table.Columns(p.Name).AllowDBNull, Nothing, "x"))).ToArray()
        Return add.Invoke(table, args)
    End Function

    <Fact>
    Public Sub NewSEDDHasItsTenTablesWithTheirColumns()
        Dim ds As New SEDD()
        Assert.Equal({"Header", "ContactInformation", "SamplePlusCharacteristics", "PrepPlusCleanCharacteristics", "AnalysisAnalytes",
                      "AnalysisAnalyteGroups", "ReportedResults", "HandlingCharacteristics", "AnalysisGroupAnalytes", "AnalysisGroupAnalyteGroups"},
                     ds.Tables.Cast(Of DataTable)().Select(Function(t) t.TableName))
        ' These counts pin each table's layout in this order, so adding or removing a column
        ' changes them.
        Assert.Equal({26, 14, 66, 185, 270, 152, 130, 96, 200, 78}, ds.Tables.Cast(Of DataTable)().Select(Function(t) t.Columns.Count))
        Assert.Equal(GetType(Date), ds.HandlingCharacteristics.Columns("H_HandledDate").DataType)
    End Sub

    <Fact>
    Public Sub TypedRowsComeBackThroughTheirPropertiesAndXml()
        Dim ds As New SEDD()
        Dim result As SEDD.ReportedResultsRow = AddTypedRow(ds.ReportedResults, New Dictionary(Of String, Object) From {
            {"ClientSampleID", "MW-1"}, {"RR_AnalyteName", "Benzene"}, {"RR_ExpectedResult", 5.0R}})
        Dim group As SEDD.AnalysisGroupAnalytesRow = AddTypedRow(ds.AnalysisGroupAnalytes, New Dictionary(Of String, Object) From {
            {"ClientSampleID", "MW-2"}, {"AG_A_AnalyteName", "Toluene"}, {"AG_A_Result", "1.5"}, {"AG_A_CoeffOfDeterminationLimitType", "Control"}})
        Assert.Equal("MW-1", CStr(result("ClientSampleID")))
        Assert.Equal("Benzene", result.RR_AnalyteName)
        ' RR_ExpectedResult is typed Double, so the 5.0R passed in comes back through the property
        ' unchanged.
        Assert.Equal(5.0R, result.RR_ExpectedResult)
        Assert.Equal("Toluene", group.AG_A_AnalyteName)
        Assert.Equal("1.5", group.AG_A_Result)
        Assert.Equal("Control", group.AG_A_CoeffOfDeterminationLimitType)
        ' The row is never added, yet the typed property still writes and reads on the detached
        ' row.
        Dim analyte As SEDD.AnalysisAnalytesRow = ds.AnalysisAnalytes.NewRow()
        analyte.A_A_ResponseUnits = "counts"
        Assert.Equal("counts", analyte.A_A_ResponseUnits)

        Dim xml As New IO.StringWriter()
        ' Writing the DataSet to XML and reading it into a fresh SEDD must keep every column
        ' value, which ItemArray compares in column order.
        ds.WriteXml(xml)
        Dim back As New SEDD()
        back.ReadXml(New IO.StringReader(xml.ToString()))
        Assert.Equal(result.ItemArray, back.ReportedResults(0).ItemArray)
        Assert.Equal(group.ItemArray, back.AnalysisGroupAnalytes.Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub TypedEventsReportTheTypedRowAndAction()
        Dim ds As New SEDD()
        Dim seen As New List(Of String)
        ' The typed event arguments carry the typed row, so ClientSampleID is read without a cast.
        AddHandler ds.SamplePlusCharacteristics.SamplePlusCharacteristicsRowChanging, Sub(s, e) seen.Add("changing " & e.Row.ClientSampleID & " " & e.Action.ToString())
        AddHandler ds.SamplePlusCharacteristics.SamplePlusCharacteristicsRowChanged, Sub(s, e) seen.Add("changed " & e.Row.ClientSampleID & " " & e.Action.ToString())
        AddHandler ds.HandlingCharacteristics.HandlingCharacteristicsRowChanged, Sub(s, e) seen.Add("handling " & e.Action.ToString())
        Dim sample As SEDD.SamplePlusCharacteristicsRow = AddTypedRow(ds.SamplePlusCharacteristics, New Dictionary(Of String, Object) From {{"ClientSampleID", "MW-1"}})
        ' Setting a property on a row already added raises a Change pair after the Add pair.
        sample.MatrixID = "GW"
        Dim handling As DataRow = ds.HandlingCharacteristics.NewRow()
        ' Required columns get "x" so that Rows.Add does not fail on a null; the row is filled
        ' through plain DataRow indexing.
        For Each column As DataColumn In ds.HandlingCharacteristics.Columns
            If Not column.AllowDBNull Then handling(column) = "x"
        Next
        ds.HandlingCharacteristics.Rows.Add(handling)
        ' NewRow on a typed table already yields the typed row class.
        Assert.IsType(Of SEDD.HandlingCharacteristicsRow)(handling)
        ' Each Changing entry comes before its Changed entry. The handling table has only a
        ' Changed handler, so it adds a single entry.
        Assert.Equal({"changing MW-1 Add", "changed MW-1 Add", "changing MW-1 Change", "changed MW-1 Change", "handling Add"}, seen)
    End Sub
End Class
