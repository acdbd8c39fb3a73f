Option Explicit On

Imports EarthSoft.EDP

Partial Public Class SEDDHandler
    Inherits EddCustomHandler

    ''' <summary>
    ''' Every call returns the fixed code SEDD, whatever source column, EDD row, target column or
    ''' target row is passed, so any remap routed through this handler yields that one value.
    ''' </summary>
    Public Overrides Function RemapCode(ByVal sourceColumn As String, ByVal eddRow As System.Data.DataRow, ByVal targetColumn As String, ByVal targetRow As System.Data.DataRow) As String
        Return "SEDD"
    End Function

    ''' <summary>
    ''' Resolves the EDD row's ClientSampleID to the sample_id of the matching dt_sample row in the
    ''' target data set, or -1 when none matches. The two Static locals persist per handler instance
    ''' between calls, so a run of rows with the same ClientSampleID filters the table once and then
    ''' reuses the stored id. Every test-id lookup below calls this first, so it also refreshes this
    ''' cache as a side effect.
    ''' </summary>
    Public Function GetSampleID(ByVal eddRow As System.Data.DataRow, ByVal targetRow As System.Data.DataRow) As Integer
        ' Last ClientSampleID looked up; the incoming value is compared against it to decide
        ' whether a new filter is needed.
        Static eddValue As String = Nothing
        ' Id found for eddValue, returned unchanged for as long as the sample code repeats.
        Static DTValue As Integer
        Dim lookupKey As String
        lookupKey = eddRow("ClientSampleID").ToString
        If Not String.Equals(eddValue, lookupKey) Then
            eddValue = lookupKey
            ' The filter is set on the table's shared DefaultView, so it replaces whatever filter
            ' that view had and stays applied after this method returns.
            Dim dv As System.Data.DataView = targetRow.Table.DataSet.Tables("dt_sample").DefaultView
            ' Single quotes are doubled because the value sits inside a RowFilter string literal;
            ' a code of MW-1'A becomes sys_sample_code = 'MW-1''A'.
            dv.RowFilter = "sys_sample_code = '" & eddValue.Replace("'", "''") & "'"
            ' If several dt_sample rows carry the same code, the first row in view order supplies
            ' the id; -1 marks a code with no row.
            If dv.Count > 0 Then
                ' The sample_id cell is converted implicitly to Integer on assignment.
                DTValue = dv(0)("sample_id")
            Else
                DTValue = -1
            End If
        End If
        Return DTValue
    End Function
    ''' <summary>
    ''' Finds the dt_test row for the sample-plus-method level of the EDD row and returns its
    ''' test_id, or -1. The key is built from the resolved sample id, ClientMethodID, the remapped
    ''' Filtered value and the fixed values 1/1/1900, NA and SPM. The table is filtered only when
    ''' this key differs from the one kept from the previous call.
    ''' </summary>
    Public Function GetSamplePlusMethodTestID(ByVal eddRow As System.Data.DataRow, ByVal targetRow As System.Data.DataRow) As Integer
        ' Key of the previous call. Its fields are assigned without New, so TestAlternateKey is a
        ' structure, and Equals compares the two keys field by field.
        Static keyValue As EddCustomHandler.TestAlternateKey
        Static DTValue As Integer
        Dim lookupKey As EddCustomHandler.TestAlternateKey
        ' Calling GetSampleID here also updates that method's own cache; a sample id of -1 goes
        ' into the key and the filter as it is.
        lookupKey.sample_id = Me.GetSampleID(eddRow, targetRow)
        lookupKey.analytic_method = eddRow("ClientMethodID").ToString
        ' Remap from the base handler turns the EDD Filtered value into the fraction code; when
        ' the result has zero length, the fraction clause is left out of the filter.
        lookupKey.fraction = [Remap](eddRow("Filtered").ToString, "Filtered", eddRow, "fraction", targetRow)
        ' The string is converted into the Date field, giving 1 January 1900 under either
        ' day-first or month-first culture; that is not Date.MinValue, so the date clause is
        ' always added at this level.
        lookupKey.analysis_date = "1/1/1900"
        lookupKey.column_number = "NA"
        lookupKey.test_type = "SPM"
        ' Any change in sample, method or fraction forces a new dt_test filter; identical
        ' consecutive keys return the stored test_id without touching the view.
        If Not keyValue.Equals(lookupKey) Then
            keyValue = lookupKey
            ' 255 is only the starting capacity; the builder grows if the clauses run longer.
            Dim filter As New System.Text.StringBuilder(255)
            ' Example: sample_id 42, method 8260B and fraction T give sample_id = '42' AND
            ' analytic_method = '8260B' AND analysis_date = #1900-01-01 00:00:00# AND fraction =
            ' 'T' AND column_number = 'NA' AND test_type = 'SPM'.
            filter.Append("sample_id = '" & lookupKey.sample_id & "' AND analytic_method = '" & lookupKey.analytic_method.Replace("'", "''") & "' ")
            ' The date is written as yyyy-MM-dd HH:mm:ss between # signs, the date literal form
            ' RowFilter accepts; the clause is dropped only when the date equals Date.MinValue.
            If Not lookupKey.analysis_date.Equals(Date.MinValue) Then filter.Append(" AND analysis_date = #" & lookupKey.analysis_date.ToString("yyyy-MM-dd HH:mm:ss") & "# ")
            If lookupKey.fraction.Length > 0 Then filter.Append(" AND fraction = '" & lookupKey.fraction.Replace("'", "''") & "' ")
            If lookupKey.column_number.Length > 0 Then filter.Append(" AND column_number = '" & lookupKey.column_number.Replace("'", "''") & "' ")
            If lookupKey.test_type.Length > 0 Then filter.Append(" AND test_type = '" & lookupKey.test_type.Replace("'", "''") & "' ")
            ' dt_test's DefaultView is shared by all five test-id lookups, so each call that
            ' filters replaces the filter left by the previous one.
            Dim dv As System.Data.DataView = targetRow.Table.DataSet.Tables("dt_test").DefaultView
            dv.RowFilter = filter.ToString
            If dv.Count > 0 Then
                ' The first matching row wins; -1 tells callers that no test row exists for this
                ' key.
                DTValue = dv(0)("test_id")
            Else
                DTValue = -1
            End If
        End If
        Return DTValue
    End Function
    ''' <summary>
    ''' Same lookup as GetSamplePlusMethodTestID, but for the analysis level. The method comes from
    ''' A_ClientMethodID, the date from A_AnalyzedDate and the test type from Remap of
    ''' A_AnalysisType, so analyses of one sample on different dates or of different types resolve
    ''' to different tests. Its Static key is separate from those of the other lookups, so
    ''' alternating between levels does not discard this cache.
    ''' </summary>
    Public Function GetAnalysisTestID(ByVal eddRow As System.Data.DataRow, ByVal targetRow As System.Data.DataRow) As Integer
        Static keyValue As EddCustomHandler.TestAlternateKey
        Static DTValue As Integer
        Dim lookupKey As EddCustomHandler.TestAlternateKey
        lookupKey.sample_id = Me.GetSampleID(eddRow, targetRow)
        lookupKey.analytic_method = eddRow("A_ClientMethodID").ToString
        lookupKey.fraction = [Remap](eddRow("Filtered").ToString, "Filtered", eddRow, "fraction", targetRow)
        ' The text of A_AnalyzedDate is converted into the key's Date field, and that converted
        ' value is used both for the cache comparison and in the filter.
        If Not eddRow.IsNull("A_AnalyzedDate") Then lookupKey.analysis_date = eddRow("A_AnalyzedDate").ToString
        lookupKey.column_number = "NA"
        ' Unlike the fixed-type lookups, the test type comes from the EDD row; a zero-length remap
        ' result drops the test_type clause, so the match is made without it.
        lookupKey.test_type = [Remap](eddRow("A_AnalysisType").ToString, "A_AnalysisType", eddRow, "test_type", targetRow)
        If Not keyValue.Equals(lookupKey) Then
            keyValue = lookupKey
            Dim filter As New System.Text.StringBuilder(255)
            filter.Append("sample_id = '" & lookupKey.sample_id & "' AND analytic_method = '" & lookupKey.analytic_method.Replace("'", "''") & "' ")
            If Not lookupKey.analysis_date.Equals(Date.MinValue) Then filter.Append(" AND analysis_date = #" & lookupKey.analysis_date.ToString("yyyy-MM-dd HH:mm:ss") & "# ")
            If lookupKey.fraction.Length > 0 Then filter.Append(" AND fraction = '" & lookupKey.fraction.Replace("'", "''") & "' ")
            If lookupKey.column_number.Length > 0 Then filter.Append(" AND column_number = '" & lookupKey.column_number.Replace("'", "''") & "' ")
            If lookupKey.test_type.Length > 0 Then filter.Append(" AND test_type = '" & lookupKey.test_type.Replace("'", "''") & "' ")
            Dim dv As System.Data.DataView = targetRow.Table.DataSet.Tables("dt_test").DefaultView
            dv.RowFilter = filter.ToString
            If dv.Count > 0 Then
                DTValue = dv(0)("test_id")
            Else
                DTValue = -1
            End If
        End If
        Return DTValue
    End Function
    ''' <summary>
    ''' Test lookup for the prep-plus-cleanup level: the method comes from A_PPC_ClientMethodID,
    ''' with the fixed date 1/1/1900, column NA and test type SPM.A.PPC. It is otherwise identical
    ''' to the sample-plus-method lookup, including the -1 result when nothing matches.
    ''' </summary>
    Public Function GetPrepPlusCleanupTestID(ByVal eddRow As System.Data.DataRow, ByVal targetRow As System.Data.DataRow) As Integer
        Static keyValue As EddCustomHandler.TestAlternateKey
        Static DTValue As Integer
        Dim lookupKey As EddCustomHandler.TestAlternateKey
        lookupKey.sample_id = Me.GetSampleID(eddRow, targetRow)
        lookupKey.analytic_method = eddRow("A_PPC_ClientMethodID").ToString
        lookupKey.fraction = [Remap](eddRow("Filtered").ToString, "Filtered", eddRow, "fraction", targetRow)
        lookupKey.analysis_date = "1/1/1900"
        lookupKey.column_number = "NA"
        ' SPM.A.PPC is also the prefix that GetCharacteristicType gives to
        ' PrepPlusCleanCharacteristics rows.
        lookupKey.test_type = "SPM.A.PPC"
        If Not keyValue.Equals(lookupKey) Then
            keyValue = lookupKey
            Dim filter As New System.Text.StringBuilder(255)
            filter.Append("sample_id = '" & lookupKey.sample_id & "' AND analytic_method = '" & lookupKey.analytic_method.Replace("'", "''") & "' ")
            If Not lookupKey.analysis_date.Equals(Date.MinValue) Then filter.Append(" AND analysis_date = #" & lookupKey.analysis_date.ToString("yyyy-MM-dd HH:mm:ss") & "# ")
            If lookupKey.fraction.Length > 0 Then filter.Append(" AND fraction = '" & lookupKey.fraction.Replace("'", "''") & "' ")
            If lookupKey.column_number.Length > 0 Then filter.Append(" AND column_number = '" & lookupKey.column_number.Replace("'", "''") & "' ")
            If lookupKey.test_type.Length > 0 Then filter.Append(" AND test_type = '" & lookupKey.test_type.Replace("'", "''") & "' ")
            Dim dv As System.Data.DataView = targetRow.Table.DataSet.Tables("dt_test").DefaultView
            dv.RowFilter = filter.ToString
            If dv.Count > 0 Then
                DTValue = dv(0)("test_id")
            Else
                DTValue = -1
            End If
        End If
        Return DTValue
    End Function
    ''' <summary>
    ''' Test lookup for the handling level: the method comes from H_ClientMethodID and the test type
    ''' is fixed at SPM.H, with the same fixed date and column values as the other non-analysis
    ''' levels.
    ''' </summary>
    Public Function GetHandlingTestID(ByVal eddRow As System.Data.DataRow, ByVal targetRow As System.Data.DataRow) As Integer
        Static keyValue As EddCustomHandler.TestAlternateKey
        Static DTValue As Integer
        Dim lookupKey As EddCustomHandler.TestAlternateKey
        lookupKey.sample_id = Me.GetSampleID(eddRow, targetRow)
        lookupKey.analytic_method = eddRow("H_ClientMethodID").ToString
        lookupKey.fraction = [Remap](eddRow("Filtered").ToString, "Filtered", eddRow, "fraction", targetRow)
        lookupKey.analysis_date = "1/1/1900"
        lookupKey.column_number = "NA"
        ' SPM.H is also the prefix that GetCharacteristicType gives to HandlingCharacteristics
        ' rows.
        lookupKey.test_type = "SPM.H"
        If Not keyValue.Equals(lookupKey) Then
            keyValue = lookupKey
            Dim filter As New System.Text.StringBuilder(255)
            filter.Append("sample_id = '" & lookupKey.sample_id & "' AND analytic_method = '" & lookupKey.analytic_method.Replace("'", "''") & "' ")
            If Not lookupKey.analysis_date.Equals(Date.MinValue) Then filter.Append(" AND analysis_date = #" & lookupKey.analysis_date.ToString("yyyy-MM-dd HH:mm:ss") & "# ")
            If lookupKey.fraction.Length > 0 Then filter.Append(" AND fraction = '" & lookupKey.fraction.Replace("'", "''") & "' ")
            If lookupKey.column_number.Length > 0 Then filter.Append(" AND column_number = '" & lookupKey.column_number.Replace("'", "''") & "' ")
            If lookupKey.test_type.Length > 0 Then filter.Append(" AND test_type = '" & lookupKey.test_type.Replace("'", "''") & "' ")
            Dim dv As System.Data.DataView = targetRow.Table.DataSet.Tables("dt_test").DefaultView
            dv.RowFilter = filter.ToString
            If dv.Count > 0 Then
                DTValue = dv(0)("test_id")
            Else
                DTValue = -1
            End If
        End If
        Return DTValue
    End Function
    ''' <summary>
    ''' Test lookup for the analysis-group level. It shares ClientMethodID with the
    ''' sample-plus-method lookup, so the test type, remapped from AG_AnalysisType, is what
    ''' separates the two levels' rows in dt_test.
    ''' </summary>
    Public Function GetAnalysisGroupTestID(ByVal eddRow As System.Data.DataRow, ByVal targetRow As System.Data.DataRow) As Integer
        Static keyValue As EddCustomHandler.TestAlternateKey
        Static DTValue As Integer
        Dim lookupKey As EddCustomHandler.TestAlternateKey
        lookupKey.sample_id = Me.GetSampleID(eddRow, targetRow)
        lookupKey.analytic_method = eddRow("ClientMethodID").ToString
        lookupKey.fraction = [Remap](eddRow("Filtered").ToString, "Filtered", eddRow, "fraction", targetRow)
        lookupKey.analysis_date = "1/1/1900"
        lookupKey.column_number = "NA"
        lookupKey.test_type = [Remap](eddRow("AG_AnalysisType").ToString, "AG_AnalysisType", eddRow, "test_type", targetRow)
        ' The comparison includes the remapped group type, so two rows with the same sample and
        ' method but different types never share a cached id.
        If Not keyValue.Equals(lookupKey) Then
            keyValue = lookupKey
            Dim filter As New System.Text.StringBuilder(255)
            filter.Append("sample_id = '" & lookupKey.sample_id & "' AND analytic_method = '" & lookupKey.analytic_method.Replace("'", "''") & "' ")
            If Not lookupKey.analysis_date.Equals(Date.MinValue) Then filter.Append(" AND analysis_date = #" & lookupKey.analysis_date.ToString("yyyy-MM-dd HH:mm:ss") & "# ")
            If lookupKey.fraction.Length > 0 Then filter.Append(" AND fraction = '" & lookupKey.fraction.Replace("'", "''") & "' ")
            If lookupKey.column_number.Length > 0 Then filter.Append(" AND column_number = '" & lookupKey.column_number.Replace("'", "''") & "' ")
            If lookupKey.test_type.Length > 0 Then filter.Append(" AND test_type = '" & lookupKey.test_type.Replace("'", "''") & "' ")
            Dim dv As System.Data.DataView = targetRow.Table.DataSet.Tables("dt_test").DefaultView
            dv.RowFilter = filter.ToString
            If dv.Count > 0 Then
                DTValue = dv(0)("test_id")
            Else
                DTValue = -1
            End If
        End If
        Return DTValue
    End Function
#Region " Custom Population Check Functions "
    ''' <summary>
    ''' Looks up the row's QCCategory as a sample_type_code in rt_sample_type from Efd's package and
    ''' returns True only when sample_type_class is FQ or NF. QCCategory must match at least one
    ''' row; with no match, rows(0) raises an IndexOutOfRangeException. When several rows match,
    ''' only the first is examined.
    ''' </summary>
    Public Function CreateFieldSample(ByVal eddRow As System.Data.DataRow) As Boolean
        Dim rows() As System.Data.DataRow = Efd.package.Tables("rt_sample_type").Select("sample_type_code = '" & eddRow("QCCategory").ToString.Replace("'", "''") & "'")
        If rows(0)("sample_type_class") = "FQ" Or rows(0)("sample_type_class") = "NF" Then
            Return True
        End If
        Return False
    End Function
#End Region
#Region "Custom GET Functions"
    ''' <summary>
    ''' Returns CollectedDate when present, else CreatedDate as stored, which may itself be DBNull.
    ''' No return type is declared, so the value comes back as Object with its original type.
    ''' </summary>
    Public Function GetSampleDate(ByVal eddrow As DataRow)
        If Not eddrow.IsNull("CollectedDate") Then
            Return eddrow("CollectedDate")
        End If
        Return eddrow("CreatedDate")
    End Function
    ''' <summary>
    ''' Returns the table's result value as stored, but only when its text parses as a Double;
    ''' otherwise it returns DBNull, so non-numeric entries never reach a numeric target. The column
    ''' is chosen by table name: A_A_Result for AnalysisAnalytes, AG_A_Result and AG_AG_Result for
    ''' the two analysis-group tables, and Result for any other table. Example: 12.5 is returned as
    ''' is, while &lt;0.5 yields DBNull.
    ''' </summary>
    Public Function GetNumericResult(ByVal eddRow As System.Data.DataRow)
        ' Receives the parsed number only to satisfy TryParse; the parsed value is never returned.
        Dim iResult As Double
        With eddRow
            Select Case eddRow.Table.TableName
                Case "AnalysisAnalytes"
                    ' AndAlso skips the parse when the cell is null. TryParse uses the current
                    ' culture, so the decimal separator accepted depends on the machine's
                    ' settings.
                    If Not .IsNull("A_A_Result") AndAlso _
                        Double.TryParse(.Item("A_A_Result").ToString, iResult) Then
                        Return .Item("A_A_Result")
                    End If
                Case "AnalysisGroupAnalytes"
                    If Not .IsNull("AG_A_Result") AndAlso _
                        Double.TryParse(.Item("AG_A_Result").ToString, iResult) Then
                        Return .Item("AG_A_Result")
                    End If
                Case "AnalysisGroupAnalyteGroups"
                    If Not .IsNull("AG_AG_Result") AndAlso _
                        Double.TryParse(.Item("AG_AG_Result").ToString, iResult) Then
                        Return .Item("AG_AG_Result")
                    End If
                ' Any table not named above must have a Result column, or Item raises an
                ' exception.
                Case Else
                    If Not .IsNull("Result") AndAlso _
                        Double.TryParse(.Item("Result").ToString, iResult) Then
                        Return .Item("Result")
                    End If
            End Select
        End With
        Return DBNull.Value
    End Function
    ''' <summary>
    ''' Same rule as GetNumericResult, applied to the characteristic value: the stored value when it
    ''' parses as a Double, otherwise DBNull. As in GetCharacteristicType, the two prefixed tables
    ''' hold it as A_PPC_C_CharacteristicValue and H_C_CharacteristicValue.
    ''' </summary>
    Public Function GetNumericCharacteristicValue(ByVal eddRow As System.Data.DataRow)
        Dim iResult As Double
        Dim valueColumn As String = "CharacteristicValue"
        Select Case eddRow.Table.TableName
            Case "PrepPlusCleanCharacteristics"
                valueColumn = "A_PPC_C_CharacteristicValue"
            Case "HandlingCharacteristics"
                valueColumn = "H_C_CharacteristicValue"
        End Select
        With eddRow
            If Not .IsNull(valueColumn) AndAlso _
                Double.TryParse(.Item(valueColumn).ToString, iResult) Then
                Return .Item(valueColumn)
            End If
        End With
        Return DBNull.Value
    End Function
    ''' <summary>
    ''' Prefers OriginalClientSampleID and falls back to OriginalLabSampleID, which is returned even
    ''' when it is null.
    ''' </summary>
    Public Function GetParentSampleCode(ByVal eddRow As DataRow)
        Dim dr As DataRow = eddRow
        If Not dr.IsNull("OriginalClientSampleID") Then
            Return dr("OriginalClientSampleID")
        End If
        Return dr("OriginalLabSampleID")
    End Function
    ''' <summary>
    ''' Builds a characteristic type code by prefixing the raw type with the level path for the
    ''' row's table; the prefixes SPM, SPM.A.PPC and SPM.H match the fixed test types in the test
    ''' lookups. Example: a SamplePlusCharacteristics row with CharacteristicType pH gives
    ''' SPM.C.CharacteristicType.pH. Tables not listed return the raw CharacteristicType text with
    ''' no prefix.
    ''' </summary>
    Public Function GetCharacteristicType(ByVal eddRow As System.Data.DataRow) As String
        With eddRow
            Select Case eddRow.Table.TableName
                Case "SamplePlusCharacteristics"
                    Return "SPM.C.CharacteristicType." & .Item("CharacteristicType").ToString
                Case "PrepPlusCleanCharacteristics"
                    Return "SPM.A.PPC.C.CharacteristicType." & .Item("A_PPC_C_CharacteristicType").ToString
                Case "HandlingCharacteristics"
                    Return "SPM.H.C.CharacteristicType." & .Item("H_C_CharacteristicType").ToString
                Case Else
                    Return .Item("CharacteristicType").ToString
            End Select
        End With
    End Function
#End Region
#Region " CustomIsConditionMet Functions "
    ''' <summary>
    ''' True when the row carries any QC statistic. ReportedResults rows are checked for
    ''' RR_PercentRecovery or RR_RPD. Every other table is checked for the A_A_ recovery, recovery limit
    ''' and RPD columns, so those columns must exist there.
    ''' </summary>
    Public Function HasQC(ByVal eddRow As System.Data.DataRow, ByVal targetRow As System.Data.DataRow) As Boolean
        With eddRow
            Select Case .Table.TableName
                Case "ReportedResults"
                    If Not .IsNull("RR_PercentRecovery") OrElse Not .IsNull("RR_RPD") Then
                        Return True
                    End If
                Case Else
                    If Not .IsNull("A_A_PercentRecovery") OrElse Not .IsNull("A_A_PercentRecoveryLimitHigh") OrElse Not .IsNull("A_A_PercentRecoveryLimitLow") _
                        OrElse Not .IsNull("A_A_RPD") OrElse Not .IsNull("A_A_RPDLimitHigh") Then
                        Return True
                    End If
            End Select
        End With
        Return False
    End Function
    ''' <summary>
    ''' Each Has function below returns True when its named column holds a non-null value and False
    ''' for DBNull; the column must exist in the row's table, or IsNull raises an exception.
    ''' </summary>
    Public Function HasBottles(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("Bottles") = False
    End Function
    Public Function HasBottleType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("BottleType") = False
    End Function
    Public Function HasClientMethodCategory(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("ClientMethodCategory") = False
    End Function
    Public Function HasClientMethodCode(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("ClientMethodCode") = False
    End Function
    Public Function HasClientMethodModificationDescription(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("ClientMethodModificationDescription") = False
    End Function
    Public Function HasClientMethodModificationID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("ClientMethodModificationID") = False
    End Function
    Public Function HasClientMethodName(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("ClientMethodName") = False
    End Function
    Public Function HasClientMethodSource(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("ClientMethodSource") = False
    End Function
    Public Function HasClientMethodType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("ClientMethodType") = False
    End Function
    Public Function HasClientMethodVersion(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("ClientMethodVersion") = False
    End Function
    ''' <summary>
    ''' Only DBNull counts as absent; any stored value, whatever its content, returns True.
    ''' </summary>
    Public Function HasCollectedEndDate(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("CollectedEndDate") = False
    End Function
    Public Function HasCustodyID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("CustodyID") = False
    End Function
    Public Function HasEquipmentBatch(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("EquipmentBatch") = False
    End Function
    Public Function HasLabContract(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("LabContract") = False
    End Function
    Public Function HasLabContractModificationDescription(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("LabContractModificationDescription") = False
    End Function
    Public Function HasLabContractModificationID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("LabContractModificationID") = False
    End Function
    Public Function HasLabMethodID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("LabMethodID") = False
    End Function
    Public Function HasLabMethodName(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("LabMethodName") = False
    End Function
    Public Function HasLabReportingBatch(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("LabReportingBatch") = False
    End Function
    Public Function HasLabSampleID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("LabSampleID") = False
    End Function
    Public Function HasLocationID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("LocationID") = False
    End Function
    Public Function HasMethodBatch(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("MethodBatch") = False
    End Function
    Public Function HasMethodCategory(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("MethodCategory") = False
    End Function
    Public Function HasMethodCode(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("MethodCode") = False
    End Function
    Public Function HasMethodID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("MethodID") = False
    End Function
    Public Function HasMethodLevel(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("MethodLevel") = False
    End Function
    Public Function HasMethodModificationDescription(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("MethodModificationDescription") = False
    End Function
    Public Function HasMethodModificationID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("MethodModificationID") = False
    End Function
    Public Function HasMethodName(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("MethodName") = False
    End Function
    Public Function HasMethodSource(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("MethodSource") = False
    End Function
    Public Function HasMethodType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("MethodType") = False
    End Function
    Public Function HasMethodVersion(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("MethodVersion") = False
    End Function
    Public Function HasPhaseAnalyzed(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("PhaseAnalyzed") = False
    End Function
    Public Function HasProjectID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("ProjectID") = False
    End Function
    ''' <summary>
    ''' CreateFieldSample needs QCCategory to match an rt_sample_type row; this check only tells
    ''' whether the column is filled, not whether it matches.
    ''' </summary>
    Public Function HasQCCategory(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("QCCategory") = False
    End Function
    Public Function HasQCLinkage(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("QCLinkage") = False
    End Function
    Public Function HasQuarantine(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("Quarantine") = False
    End Function
    Public Function HasSamplingBatch(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("SamplingBatch") = False
    End Function
    Public Function HasShippingBatch(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("ShippingBatch") = False
    End Function
    Public Function HasStorageBatch(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("StorageBatch") = False
    End Function
    ''' <summary>
    ''' Passes the Composite column to ConvertToYN from the base handler and returns its result as
    ''' Object, since no return type is declared.
    ''' </summary>
    Public Function GetComposite(ByVal eddRow As System.Data.DataRow)
        Return ConvertToYN(eddRow, "Composite")
    End Function
    ''' <summary>
    ''' From here the checks cover the analysis-level columns with the A_ prefix, the same prefix as
    ''' the A_ClientMethodID and A_AnalyzedDate columns read by GetAnalysisTestID.
    ''' </summary>
    Public Function HasA_AliquotAmount(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_AliquotAmount") = False
    End Function
    Public Function HasA_AnalysisBatch(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_AnalysisBatch") = False
    End Function
    Public Function HasA_AnalysisBatchEnd(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_AnalysisBatchEnd") = False
    End Function
    Public Function HasA_AnalysisGroupID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_AnalysisGroupID") = False
    End Function
    Public Function HasA_BackgroundCorrection(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_BackgroundCorrection") = False
    End Function
    Public Function HasA_BackgroundRawData(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_BackgroundRawData") = False
    End Function
    Public Function HasA_BackgroundType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_BackgroundType") = False
    End Function
    Public Function HasA_ClientAnalysisID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_ClientAnalysisID") = False
    End Function
    Public Function HasA_ClientMethodCode(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_ClientMethodCode") = False
    End Function
    Public Function HasA_ClientMethodModificationDescription(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_ClientMethodModificationDescription") = False
    End Function
    Public Function HasA_ClientMethodModificationID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_ClientMethodModificationID") = False
    End Function
    Public Function HasA_ClientMethodName(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_ClientMethodName") = False
    End Function
    Public Function HasA_ClientMethodSource(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_ClientMethodSource") = False
    End Function
    Public Function HasA_ClientMethodVersion(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_ClientMethodVersion") = False
    End Function
    Public Function HasA_Column(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_Column") = False
    End Function
    Public Function HasA_ColumnInternalDiameter(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_ColumnInternalDiameter") = False
    End Function
    Public Function HasA_ColumnLength(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_ColumnLength") = False
    End Function
    Public Function HasA_ConfirmationAnalysisID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_ConfirmationAnalysisID") = False
    End Function
    Public Function HasA_CountsUncertainty(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_CountsUncertainty") = False
    End Function
    Public Function HasA_CountsUncertaintyConfidenceLevel(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_CountsUncertaintyConfidenceLevel") = False
    End Function
    Public Function HasA_CountsUncertaintyDetermination(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_CountsUncertaintyDetermination") = False
    End Function
    Public Function HasA_CountsUncertaintyIntervalType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_CountsUncertaintyIntervalType") = False
    End Function
    Public Function HasA_CountsUncertaintyLimitHigh(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_CountsUncertaintyLimitHigh") = False
    End Function
    Public Function HasA_CountsUncertaintyLimitLow(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_CountsUncertaintyLimitLow") = False
    End Function
    Public Function HasA_CountsUncertaintyType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_CountsUncertaintyType") = False
    End Function
    Public Function HasA_DetectorID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_DetectorID") = False
    End Function
    Public Function HasA_DetectorType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_DetectorType") = False
    End Function
    Public Function HasA_Efficiency(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_Efficiency") = False
    End Function
    Public Function HasA_HeatedPurge(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_HeatedPurge") = False
    End Function
    Public Function HasA_Inclusion(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_Inclusion") = False
    End Function
    Public Function HasA_InjectionVolume(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_InjectionVolume") = False
    End Function
    Public Function HasA_InterelementCorrection(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_InterelementCorrection") = False
    End Function
    Public Function HasA_LabFileID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_LabFileID") = False
    End Function
    Public Function HasA_LabMethodID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_LabMethodID") = False
    End Function
    Public Function HasA_LabMethodName(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_LabMethodName") = False
    End Function
    Public Function HasA_MethodCode(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_MethodCode") = False
    End Function
    Public Function HasA_MethodID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_MethodID") = False
    End Function
    Public Function HasA_MethodModificationDescription(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_MethodModificationDescription") = False
    End Function
    Public Function HasA_MethodModificationID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_MethodModificationID") = False
    End Function
    Public Function HasA_MethodName(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_MethodName") = False
    End Function
    Public Function HasA_MethodSource(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_MethodSource") = False
    End Function
    Public Function HasA_MethodVersion(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_MethodVersion") = False
    End Function
    Public Function HasA_OriginalLabAnalysisID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_OriginalLabAnalysisID") = False
    End Function
    Public Function HasA_PreparationBatch(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_PreparationBatch") = False
    End Function
    Public Function HasA_ProcedureID(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_ProcedureID") = False
    End Function
    Public Function HasA_ProcedureName(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_ProcedureName") = False
    End Function
    Public Function HasA_ReferenceDate(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_ReferenceDate") = False
    End Function
    Public Function HasA_RunBatch(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_RunBatch") = False
    End Function
    Public Function HasA_Wavelength(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_Wavelength") = False
    End Function
    ''' <summary>
    ''' A_Yeild is looked up by that name as written, so the EDD table's column must carry the same
    ''' name.
    ''' </summary>
    Public Function HasA_Yeild(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_Yeild") = False
    End Function
    ''' <summary>
    ''' The A_PPC_ checks cover prep-plus-cleanup columns, the level whose test id
    ''' GetPrepPlusCleanupTestID resolves from A_PPC_ClientMethodID.
    ''' </summary>
    Public Function HasA_PPC_AliquotAmount(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_PPC_AliquotAmount") = False
    End Function
    Public Function HasA_PPC_CleanedUpDate(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_PPC_CleanedUpDate") = False
    End Function
    Public Function HasA_PPC_CleanupBatch(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_PPC_CleanupBatch") = False
    End Function
    Public Function HasA_PPC_CleanupType(ByVal eddRow As System.Data.DataRow) As Boolean
        Return eddRow.IsNull("A_PPC_CleanupType") = False
    End Function
#End Region

End Class
