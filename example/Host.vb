''' <summary>
''' The host's part, and no more: it builds the format definition from SEDD, creates the handler
''' and calls it to load, check, edit, save and create target records, as the host program does.
''' </summary>
Public Class Host
    ''' <summary>
    ''' Built once in the constructor; Load, ErrorLines, Edit, Save and Create all read its Tables
    ''' or package, so none of them can run before New has finished.
    ''' </summary>
    Public ReadOnly Efd As EddFormatDefinition
    ''' <summary>
    ''' One handler serves the host's whole lifetime. The constructor passes it Efd,
    ''' CheckEnumeration adds and removes codes through it, and ErrorLines reads them back through
    ''' GetErrors, so all of these work through this same instance.
    ''' </summary>
    Public ReadOnly Handler As New LORSALIA.SEDDHandler()
    ''' <summary>The keys of the cells that the handler asked to refresh, in order.</summary>
    Public ReadOnly Refreshed As New List(Of String)

    ''' <summary>Per table with tests: the look-up of its rows' test, the method and date columns and the test type.</summary>
    Private Shared ReadOnly Levels As String(,) = {
        {"SamplePlusCharacteristics", "GetSamplePlusMethodTestID", "ClientMethodID", "", "SPM"},
        {"ReportedResults", "GetSamplePlusMethodTestID", "ClientMethodID", "", "SPM"},
        {"PrepPlusCleanCharacteristics", "GetPrepPlusCleanupTestID", "A_PPC_ClientMethodID", "", "SPM.A.PPC"},
        {"HandlingCharacteristics", "GetHandlingTestID", "H_ClientMethodID", "", "SPM.H"},
        {"AnalysisAnalytes", "GetAnalysisTestID", "A_ClientMethodID", "A_AnalyzedDate", "A_AnalysisType"},
        {"AnalysisAnalyteGroups", "GetAnalysisTestID", "A_ClientMethodID", "A_AnalyzedDate", "A_AnalysisType"},
        {"AnalysisGroupAnalytes", "GetAnalysisGroupTestID", "ClientMethodID", "", "AG_AnalysisType"},
        {"AnalysisGroupAnalyteGroups", "GetAnalysisGroupTestID", "ClientMethodID", "", "AG_AnalysisType"}}

    Public Sub New()
        Efd = BuildFormat()
        Efd.package = New DataSet()
        ' Create later copies the rt_remap table out of this data set, so reference.xml beside the
        ' executable must hold it. A missing file throws here, before any table is wired up.
        Efd.package.ReadXml(IO.Path.Combine(AppContext.BaseDirectory, "reference.xml"))
        For Each table As EddTable In Efd.Tables
            ' The host's check is subscribed before AddDataHandlers is called. Because .NET
            ' invokes event handlers in subscription order, it runs ahead of any ColumnChanged
            ' handler added later.
            AddHandler table.ColumnChanged, AddressOf CheckEnumeration
        Next
        ' This call must follow the ReadXml above, so that the handler receives Efd with its
        ' package already loaded.
        Handler.AddDataHandlers(Efd)
    End Sub

    ''' <summary>One EddTable per SEDD table and one EddColumn per column, holding text; the format schema with its include.</summary>
    Public Shared Function BuildFormat() As EddFormatDefinition
        Dim format As New EddFormatDefinition()
        ' The new LORSALIA.SEDD instance is only read for its shape: each of its tables and
        ' columns becomes an EddTable and EddColumn with the same name, and XmlXPath is set to the
        ' bare column name.
        For Each source As DataTable In New LORSALIA.SEDD().Tables
            Dim table As New EddTable(source.TableName)
            For Each sourceColumn As DataColumn In source.Columns
                Dim column As New EddColumn(sourceColumn.ColumnName)
                column.XmlXPath = sourceColumn.ColumnName
                ' Only the type code is carried over. For example, a Decimal source column gives
                ' TypeCode.Decimal, and only DateTime columns also get a DateTimeType.
                column.DefinedTypeCode = Type.GetTypeCode(sourceColumn.DataType)
                If column.DefinedTypeCode = TypeCode.DateTime Then column.DateTimeType = EddColumn.DateTimeTypes.DateTime
                table.Columns.Add(column)
            Next
            format.Tables.Add(table)
        Next
        ' The resolver is set before Add, because Add reads SEDD.xsd and needs it to fetch any
        ' file the schema refers to.
        Dim schemas As New Schema.XmlSchemaSet()
        schemas.XmlResolver = New XmlUrlResolver()
        ' A Nothing target namespace makes Add use the one declared in the file. Add returns the
        ' XmlSchema it read, and that becomes format.Schema.
        format.Schema = schemas.Add(Nothing, IO.Path.Combine(AppContext.BaseDirectory, "SEDD.xsd"))
        ' Compile validates the whole set and throws XmlSchemaException if it does not compile, so
        ' a broken schema stops the host here.
        schemas.Compile()
        Return format
    End Function

    ''' <summary>The host's own check: a value outside its column's Enumeration is an InvalidValue.</summary>
    Private Sub CheckEnumeration(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        ' e.Column is a DataColumn, and the implicit conversion relies on every column being an
        ' EddColumn, as BuildFormat creates them; any other column type fails at run time.
        Dim column As EddColumn = e.Column
        ' A null cell, or a column without an Enumeration, never gets InvalidValue. The value is
        ' tested through its ToString form; for example, with Enumeration {"Yes","No"} the value
        ' "Maybe" is flagged.
        If column.Enumeration IsNot Nothing AndAlso Not e.Row.IsNull(column) AndAlso Not column.Enumeration.Contains(e.Row(column).ToString()) Then
            Handler.AddError(e.Row, column, EddErrors.InvalidValue)
        Else
            ' Removing the code on every passing change clears one left by an earlier bad value,
            ' so each cell's InvalidValue always follows its current value.
            Handler.RemoveError(e.Row, column, EddErrors.InvalidValue)
        End If
    End Sub

    ''' <summary>Loads a file whose root holds one element per row, named like its table.</summary>
    Public Sub Load(ByVal fileName As String)
        Dim doc As New XmlDocument()
        doc.Load(fileName)
        ' The namespace manager is empty, and the same instance is passed both to SelectSingleNode
        ' and to CustomColumnLoading.
        Dim nsmgr As New XmlNamespaceManager(doc.NameTable)
        ' Each direct child of the root is one row, and its local name, ignoring any prefix, picks
        ' the table.
        For Each node As XmlNode In doc.DocumentElement.SelectNodes("*")
            Dim table As EddTable = Efd.Tables(node.LocalName)
            Dim row As DataRow = table.NewRow()
            ' The row joins its table before any value is set, then it is filled one cell at a
            ' time. Each assignment is therefore a separate change, and checks see a partly filled
            ' row.
            table.Rows.Add(row)
            For Each column As EddColumn In table.Columns
                ' The handler chooses each column's XPath relative to the row element. A missing
                ' or whitespace-only value leaves the cell null, while a kept value is stored
                ' untrimmed.
                Dim valueNode As XmlNode = node.SelectSingleNode(Handler.GetLoadingColumnXpath(fileName, column, node), nsmgr)
                If valueNode IsNot Nothing AndAlso valueNode.InnerText.Trim().Length > 0 Then row(column) = valueNode.InnerText
                ' Runs for every column, whether or not a value was found, after the default read
                ' above.
                Handler.CustomColumnLoading(fileName, column, node, row, nsmgr)
            Next
        Next
        ' Runs only once every table is filled, so OnAfterDataLoad on any table sees all rows of
        ' all tables.
        For Each table As EddTable In Efd.Tables
            table.OnAfterDataLoad()
        Next
    End Sub

    ''' <summary>Every cell's codes: table, row number (from 1), column, code and its text.</summary>
    Public Function ErrorLines() As List(Of String)
        Dim lines As New List(Of String)
        For Each table As DataTable In Efd.Tables
            ' Row numbers are the index plus one, matching Edit's rowNumber. For example, the
            ' third row prints as "row 3" and is edited as Table:3:Column.
            For i As Integer = 0 To table.Rows.Count - 1
                For Each column As DataColumn In table.Columns
                    For Each code As EddErrors In Handler.GetErrors(table.Rows(i), column)
                        lines.Add(String.Format("{0} row {1} {2}: {3} - {4}", table.TableName, i + 1, column.ColumnName, code, Handler.ErrorMessage(code)))
                    Next
                Next
            Next
        Next
        Return lines
    End Function

    ''' <summary>A grid edit: the cell is set (its checks run), then the handler refreshes the cells that depend on it.</summary>
    Public Sub Edit(ByVal tableName As String, ByVal rowNumber As Integer, ByVal columnName As String, ByVal value As String)
        Dim table As DataTable = Efd.Tables(tableName)
        ' rowNumber counts from 1; a value of 0, or one past the last row, makes Rows throw
        ' IndexOutOfRangeException.
        Dim row As DataRow = table.Rows(rowNumber - 1)
        ' An empty value is stored as DBNull, so the checks read the cell as null. Setting the
        ' cell raises ColumnChanged, which runs CheckEnumeration before the handler refresh below.
        row(columnName) = If(value.Length = 0, DBNull.Value, CObj(value))
        ' The grid row wraps the DefaultView entry at the same index, which matches the edited row
        ' only while the view is neither sorted nor filtered.
        Dim gridRow As New Grid.GridRow(table.DefaultView(rowNumber - 1))
        ' Me is passed as edp, so the handler's edp.AfterCellUpdate calls for dependent cells come
        ' back to AfterCellUpdate below.
        Handler.Grid_AfterCellUpdate(Me, New Grid.CellEventArgs(gridRow.Cells(columnName)), Me)
    End Sub

    ''' <summary>The handler's call back for each dependent cell: that cell's checks run again.</summary>
    Public Sub AfterCellUpdate(ByVal sender As Object, ByVal cell As Object)
        ' cell arrives as Object, and the implicit conversion fails at run time for anything that
        ' is not a GridCell.
        Dim gridCell As Grid.GridCell = cell
        ' The grid row's list object is the DataRowView wrapped in Edit, which leads back to the
        ' underlying DataRow.
        Dim row As DataRow = CType(gridCell.Row.ListObject, DataRowView).Row
        ' Keys are kept in call order and never deduplicated. Program clears the list before each
        ' edit and prints it afterwards.
        Refreshed.Add(gridCell.Column.Key)
        ' The cell's value is left as it is; only its table's column-changed handling for that
        ' column runs again.
        CType(row.Table, EddTable).OnColumnChanged(row, row.Table.Columns(gridCell.Column.Key))
    End Sub

    ''' <summary>Writes the rows back in the layout that Load reads.</summary>
    Public Sub Save(ByVal fileName As String)
        Dim doc As New XmlDocument()
        ' The root is named SEDD to match the "/SEDD" path given to UpdateSaveQuery. No namespace
        ' is used, and the manager below stays empty.
        doc.AppendChild(doc.CreateElement("SEDD"))
        Dim nsmgr As New XmlNamespaceManager(doc.NameTable)
        For Each table As EddTable In Efd.Tables
            For Each row As DataRow In table.Rows
                ' The handler turns "/SEDD" into the XPath of this row's parent. If that XPath
                ' selects nothing, parent is Nothing and AppendChild throws.
                Dim parent As XmlNode = doc.SelectSingleNode(Handler.UpdateSaveQuery(table, "/SEDD", row), nsmgr)
                ' Each row becomes an element named after its table, which is how Load maps it
                ' back to the same table.
                Dim element As XmlNode = parent.AppendChild(doc.CreateElement(table.TableName))
                For Each column As EddColumn In table.Columns
                    ' Null cells are left out, and Load leaves a missing element null, so nulls
                    ' survive the round trip. A whitespace-only or empty string also comes back as
                    ' null, because Load skips blank text.
                    If Not row.IsNull(column) Then element.AppendChild(doc.CreateElement(Handler.GetSavingColumnXpath(column, element))).InnerText = row(column).ToString()
                    ' Runs for every column, null or not, after the default element is written.
                    Handler.CustomColumnSaving(column, element, row, doc, nsmgr)
                Next
            Next
        Next
        doc.Save(fileName)
    End Sub

    ''' <summary>Creates target records from the loaded rows through the handler's look-ups.</summary>
    Public Function Create() As DataSet
        Dim target As New DataSet("target")
        ' The target gets its own copy of rt_remap. If the reference data lacks that table, the
        ' indexer gives Nothing and Copy throws.
        target.Tables.Add(Efd.package.Tables("rt_remap").Copy())
        Dim samples As DataTable = AddTable(target, "dt_sample", "sample_id", "sys_sample_code", "sample_date", "parent_sample_code", "composite_yn")
        Dim fieldSamples As DataTable = AddTable(target, "dt_field_sample", "sample_id")
        Dim tests As DataTable = AddTable(target, "dt_test", "test_id", "sample_id", "analytic_method", "analysis_date", "fraction", "column_number", "test_type")
        ' The type is changed while the table is still empty; DataColumn allows this only before
        ' the column holds data.
        tests.Columns("analysis_date").DataType = GetType(Date)
        Dim results As DataTable = AddTable(target, "dt_result", "test_id", "table", "name", "value", "qc")
        Dim parameters As DataTable = AddTable(target, "dt_test_parameter", "test_id", "param_code", "param_value")

        For Each row As DataRow In Efd.Tables("SamplePlusCharacteristics").Rows
            ' Samples are unique by ClientSampleID. A later row with the same ID is skipped, so
            ' only the first row's date, parent and composite values are used.
            If Not samples.Rows.Cast(Of DataRow)().Any(Function(s) s("sys_sample_code").Equals(row("ClientSampleID"))) Then
                ' IDs count up from 1 in first-seen order; for example, sample IDs A, B, A give
                ' ids 1 and 2.
                Dim sampleId As Integer = samples.Rows.Count + 1
                samples.Rows.Add(sampleId, row("ClientSampleID"), Handler.GetSampleDate(row), Handler.GetParentSampleCode(row), Handler.GetComposite(row))
                ' The field sample reuses the sample's ID, and is added only when both handler
                ' checks pass.
                If Handler.HasQCCategory(row) AndAlso Handler.CreateFieldSample(row) Then fieldSamples.Rows.Add(sampleId)
            End If
        Next

        ' First pass: one candidate test is built from each row of each table in Levels, in array
        ' order.
        For level As Integer = 0 To Levels.GetUpperBound(0)
            For Each row As DataRow In Efd.Tables(Levels(level, 0)).Rows
                Dim test As DataRow = tests.NewRow()
                test("sample_id") = Handler.GetSampleID(row, test)
                test("analytic_method") = row(Levels(level, 2)).ToString()
                ' A blank date entry in Levels gives 1/1/1900, while a null date cell stays
                ' DBNull. Otherwise CDate parses the text with the current culture; for example,
                ' AnalysisAnalytes reads A_AnalyzedDate.
                test("analysis_date") = If(Levels(level, 3).Length = 0, #1/1/1900#, If(row.IsNull(Levels(level, 3)), DBNull.Value, CDate(row(Levels(level, 3)).ToString())))
                ' Every table listed in Levels needs a Filtered column, or row("Filtered") throws.
                test("fraction") = Handler.Remap(row("Filtered").ToString(), "Filtered", row, "fraction", test)
                test("column_number") = "NA"
                Dim testType As String = Levels(level, 4)
                ' The last Levels entry is either a column name or a literal. If the table has
                ' that column, its value is remapped; if not, the text itself, such as "SPM.H", is
                ' stored.
                test("test_type") = If(row.Table.Columns.Contains(testType), Handler.Remap(row(testType).ToString(), testType, row, "test_type", test), testType)
                ' Skip(1) drops test_id, so a candidate is kept only when no earlier test matches
                ' it in every other column. Rows that share sample, method, date, fraction and
                ' type therefore share one test, and test_id is numbered 1, 2, 3 only over kept
                ' tests.
                If Not tests.Rows.Cast(Of DataRow)().Any(Function(t) t.ItemArray.Skip(1).SequenceEqual(test.ItemArray.Skip(1))) Then
                    test("test_id") = tests.Rows.Count + 1
                    tests.Rows.Add(test)
                End If
            Next
        Next

        ' Second pass over the same tables, run only after every test has been created by the
        ' first pass.
        For level As Integer = 0 To Levels.GetUpperBound(0)
            For Each row As DataRow In Efd.Tables(Levels(level, 0)).Rows
                Dim result As DataRow = results.NewRow()
                ' The look-up is called by the name held in Levels, for example GetAnalysisTestID
                ' for AnalysisAnalytes. It receives the row and the new result, and its return is
                ' converted to Integer.
                Dim testId As Integer = CallByName(Handler, Levels(level, 1), CallType.Method, row, result)
                result("test_id") = testId
                result("table") = row.Table.TableName
                Select Case row.Table.TableName
                    Case "AnalysisAnalytes"
                        SetResult(result, row("A_A_AnalyteName"), Handler.GetNumericResult(row), Handler.HasQC(row, result))
                    Case "AnalysisGroupAnalytes"
                        SetResult(result, row("AG_A_AnalyteName"), Handler.GetNumericResult(row), DBNull.Value)
                    Case "AnalysisGroupAnalyteGroups"
                        SetResult(result, row("AG_AG_AnalyteName"), Handler.GetNumericResult(row), DBNull.Value)
                    Case "ReportedResults"
                        SetResult(result, row("RR_AnalyteName"), row("RR_Result"), Handler.HasQC(row, result))
                    Case "SamplePlusCharacteristics", "PrepPlusCleanCharacteristics", "HandlingCharacteristics"
                        ' A characteristic row gives a result only when the handler finds a
                        ' characteristic type; otherwise name stays null.
                        If Handler.HasCharacteristicType(row) Then SetResult(result, Handler.GetCharacteristicType(row), Handler.GetNumericCharacteristicValue(row), DBNull.Value)
                End Select
                ' A result without a name is dropped, but its testId is still used for the
                ' parameters below.
                If Not result.IsNull("name") Then results.Rows.Add(result)

                ' The conditions: a column with a Has<Column> function is carried where it holds.
                For Each column As DataColumn In row.Table.Columns
                    ' A column counts as a condition only if the handler's type has a public
                    ' Has<ColumnName> method taking one DataRow; columns without such a method are
                    ' skipped.
                    Dim condition As Reflection.MethodInfo = Handler.GetType().GetMethod("Has" & column.ColumnName, {GetType(DataRow)})
                    ' Each (test_id, column) pair is stored once, so when several rows of one test
                    ' pass the condition, the first row's value wins.
                    If condition IsNot Nothing AndAlso CBool(condition.Invoke(Handler, {row})) AndAlso
                        Not parameters.Rows.Cast(Of DataRow)().Any(Function(p) p("test_id").Equals(testId) AndAlso p("param_code").Equals(column.ColumnName)) Then
                        parameters.Rows.Add(testId, column.ColumnName, row(column))
                    End If
                Next
            Next
        Next
        Return target
    End Function

    Private Shared Sub SetResult(ByVal result As DataRow, ByVal name As Object, ByVal value As Object, ByVal qc As Object)
        result("name") = name
        result("value") = value
        result("qc") = qc
    End Sub

    ''' <summary>
    ''' Columns whose names end in "_id" are typed Integer and all others String; for example,
    ''' dt_test gets test_id and sample_id as Integer.
    ''' </summary>
    Private Shared Function AddTable(ByVal target As DataSet, ByVal name As String, ByVal ParamArray columns As String()) As DataTable
        Dim table As DataTable = target.Tables.Add(name)
        For Each column As String In columns
            table.Columns.Add(column, If(column.EndsWith("_id"), GetType(Integer), GetType(String)))
        Next
        Return table
    End Function
End Class
