Imports EarthSoft.EDP
Imports System.Xml
Imports System.Text
Imports System.Globalization
Imports EarthSoft.Common

Partial Public Class SEDDHandler
    Inherits EddCustomHandler

    Private h As Integer
    Private m As EddCustomHandler.TestAlternateKey

#Region "Has Methods"

    ''' <summary>
    ''' Every Has method in this region follows this pattern: it returns true when the named column
    ''' holds a value and false when it holds DBNull. An empty string still counts as present.
    ''' DataRow.IsNull throws ArgumentException when the row's table has no column of that name, so
    ''' each method suits only rows of tables that define its column.
    ''' </summary>
    Public Function HasAG_A_PercentDifferenceLimitType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_PercentDifferenceLimitType")
    End Function

    Public Function HasAG_A_PercentMatch(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_PercentMatch")
    End Function

    Public Function HasAG_A_PercentRecoveryLimitType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_PercentRecoveryLimitType")
    End Function

    Public Function HasAG_A_PercentRecoveryType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_PercentRecoveryType")
    End Function

    Public Function HasAG_A_PercentRSD(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_PercentRSD")
    End Function

    Public Function HasAG_A_PercentRSDLimitHigh(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_PercentRSDLimitHigh")
    End Function

    Public Function HasAG_A_PercentRSDLimitLow(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_PercentRSDLimitLow")
    End Function

    Public Function HasAG_A_PercentRSDLimitType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_PercentRSDLimitType")
    End Function

    Public Function HasAG_A_QuantitationBasis(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_QuantitationBasis")
    End Function

    Public Function HasAG_A_QuantitationLimitType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_QuantitationLimitType")
    End Function

    Public Function HasAG_A_QuantitationLimitUnits(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_QuantitationLimitUnits")
    End Function

    Public Function HasAG_A_ReportingLimitType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_ReportingLimitType")
    End Function

    Public Function HasAG_A_Response(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_Response")
    End Function

    Public Function HasAG_A_ResponseLimitHigh(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_ResponseLimitHigh")
    End Function

    Public Function HasAG_A_ResponseLimitLow(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_ResponseLimitLow")
    End Function

    Public Function HasAG_A_ResponseLimitType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_ResponseLimitType")
    End Function

    Public Function HasAG_A_ResultLimitHigh(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_ResultLimitHigh")
    End Function

    Public Function HasAG_A_ResultLimitLow(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_ResultLimitLow")
    End Function

    Public Function HasAG_A_ResultLimitType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_ResultLimitType")
    End Function

    Public Function HasAG_A_ResultUncertaintyConfidenceLevel(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_ResultUncertaintyConfidenceLevel")
    End Function

    Public Function HasAG_A_ResultUncertaintyDetermination(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_ResultUncertaintyDetermination")
    End Function

    Public Function HasAG_A_ResultUncertaintyIntervalType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_ResultUncertaintyIntervalType")
    End Function

    Public Function HasAG_A_ResultUncertaintyLimitHigh(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_ResultUncertaintyLimitHigh")
    End Function

    Public Function HasAG_A_ResultUncertaintyLimitLow(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_ResultUncertaintyLimitLow")
    End Function

    Public Function HasAG_A_ResultUncertaintyType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_ResultUncertaintyType")
    End Function

    Public Function HasAG_A_ResultUncertaintyUnits(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_ResultUncertaintyUnits")
    End Function

    Public Function HasAG_A_RPDLimitType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_RPDLimitType")
    End Function

    Public Function HasAG_A_RPDType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_RPDType")
    End Function

    Public Function HasAG_A_RRF(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_RRF")
    End Function

    Public Function HasAG_A_RRFLimitLow(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_RRFLimitLow")
    End Function

    Public Function HasAG_A_RRFLimitType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_RRFLimitType")
    End Function

    Public Function HasAG_A_StandardConcentration(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_StandardConcentration")
    End Function

    Public Function HasAG_A_StandardDeviation(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_StandardDeviation")
    End Function

    Public Function HasAG_A_StandardFinalAmount(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_StandardFinalAmount")
    End Function

    Public Function HasAG_A_StandardID(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_StandardID")
    End Function

    Public Function HasAG_A_StandardSource(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_StandardSource")
    End Function

    Public Function HasAG_A_TailingFactor(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_TailingFactor")
    End Function

    Public Function HasAG_A_TailingFactorLimitHigh(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_TailingFactorLimitHigh")
    End Function

    Public Function HasAG_A_TailingFactorLimitType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_TailingFactorLimitType")
    End Function

    Public Function HasAG_A_WeightingFactor(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_A_WeightingFactor")
    End Function

    Public Function HasAG_AG_AnalyteName(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_AG_AnalyteName")
    End Function

    Public Function HasAG_AG_AnalyteNameContext(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_AG_AnalyteNameContext")
    End Function

    Public Function HasAG_AG_ClientAnalyteID(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_AG_ClientAnalyteID")
    End Function

    Public Function HasAG_AG_ClientAnalyteName(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_AG_ClientAnalyteName")
    End Function

    Public Function HasAG_AG_LabAnalyteID(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_AG_LabAnalyteID")
    End Function

    Public Function HasA_AG_AnalyteGroupID(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("A_AG_AnalyteGroupID")
    End Function

    Public Function HasA_AG_AnalyteName(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("A_AG_AnalyteName")
    End Function

    Public Function HasA_AG_AnalyteNameContext(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("A_AG_AnalyteNameContext")
    End Function

    Public Function HasA_AG_ClientAnalyteName(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("A_AG_ClientAnalyteName")
    End Function

    Public Function HasA_AG_LabAnalyteID(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("A_AG_LabAnalyteID")
    End Function

    Public Function HasRR_AnalysisGroupID(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_AnalysisGroupID")
    End Function

    Public Function HasRR_AnalyteGroupID(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_AnalyteGroupID")
    End Function

    Public Function HasRR_AnalyteNameContext(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_AnalyteNameContext")
    End Function

    Public Function HasRR_BiasErrorRatio(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_BiasErrorRatio")
    End Function

    Public Function HasRR_ClientAnalyteName(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ClientAnalyteName")
    End Function

    Public Function HasRR_ClientDetectionLimit(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ClientDetectionLimit")
    End Function

    Public Function HasRR_ClientQuantitationLimit(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ClientQuantitationLimit")
    End Function

    Public Function HasRR_DetectionLimitType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_DetectionLimitType")
    End Function

    Public Function HasRR_DetectionLimitUnits(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_DetectionLimitUnits")
    End Function

    Public Function HasRR_DifferenceErrorRatio(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_DifferenceErrorRatio")
    End Function

    Public Function HasRR_ExpectedResult(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ExpectedResult")
    End Function

    Public Function HasRR_ExpectedResultUncertainty(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ExpectedResultUncertainty")
    End Function

    Public Function HasRR_ExpectedResultUncertaintyConfidenceLevel(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ExpectedResultUncertaintyConfidenceLevel")
    End Function

    Public Function HasRR_ExpectedResultUncertaintyDetermination(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ExpectedResultUncertaintyDetermination")
    End Function

    Public Function HasRR_ExpectedResultUncertaintyIntervalType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ExpectedResultUncertaintyIntervalType")
    End Function

    Public Function HasRR_ExpectedResultUncertaintyLimitHigh(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ExpectedResultUncertaintyLimitHigh")
    End Function

    Public Function HasRR_ExpectedResultUncertaintyLimitLow(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ExpectedResultUncertaintyLimitLow")
    End Function

    Public Function HasRR_ExpectedResultUncertaintyType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ExpectedResultUncertaintyType")
    End Function

    Public Function HasRR_LabAnalyteID(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_LabAnalyteID")
    End Function

    Public Function HasRR_LabResultStatus(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_LabResultStatus")
    End Function

    Public Function HasRR_PeakID(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_PeakID")
    End Function

    Public Function HasRR_PercentDifference(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_PercentDifference")
    End Function

    Public Function HasRR_PercentDifferenceLimitHigh(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_PercentDifferenceLimitHigh")
    End Function

    Public Function HasRR_PercentDifferenceLimitLow(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_PercentDifferenceLimitLow")
    End Function

    Public Function HasRR_PercentDifferenceLimitType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_PercentDifferenceLimitType")
    End Function

    Public Function HasRR_PercentRecoveryLimitHigh(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_PercentRecoveryLimitHigh")
    End Function

    Public Function HasRR_PercentRecoveryLimitLow(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_PercentRecoveryLimitLow")
    End Function

    Public Function HasRR_PercentRecoveryLimitType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_PercentRecoveryLimitType")
    End Function

    Public Function HasRR_PercentRecoveryType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_PercentRecoveryType")
    End Function

    Public Function HasRR_QuantitationLimitType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_QuantitationLimitType")
    End Function

    Public Function HasRR_QuantitationLimitUnits(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_QuantitationLimitUnits")
    End Function

    Public Function HasRR_ReportingLimitType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ReportingLimitType")
    End Function

    Public Function HasRR_ResultLimitHigh(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ResultLimitHigh")
    End Function

    Public Function HasRR_ResultLimitLow(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ResultLimitLow")
    End Function

    Public Function HasRR_ResultLimitType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ResultLimitType")
    End Function

    Public Function HasRR_ResultUncertaintyConfidenceLevel(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ResultUncertaintyConfidenceLevel")
    End Function

    Public Function HasRR_ResultUncertaintyDetermination(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ResultUncertaintyDetermination")
    End Function

    Public Function HasRR_ResultUncertaintyIntervalType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ResultUncertaintyIntervalType")
    End Function

    Public Function HasRR_ResultUncertaintyLimitHigh(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ResultUncertaintyLimitHigh")
    End Function

    Public Function HasRR_ResultUncertaintyLimitLow(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ResultUncertaintyLimitLow")
    End Function

    Public Function HasRR_ResultUncertaintyType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ResultUncertaintyType")
    End Function

    Public Function HasRR_ResultUncertaintyUnits(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_ResultUncertaintyUnits")
    End Function

    Public Function HasRR_RetentionTimeUnits(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_RetentionTimeUnits")
    End Function

    Public Function HasRR_RPDLimitHigh(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_RPDLimitHigh")
    End Function

    Public Function HasRR_RPDLimitType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_RPDLimitType")
    End Function

    Public Function HasRR_RPDType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("RR_RPDType")
    End Function

    Public Function HasH_Analyst(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_Analyst")
    End Function

    Public Function HasH_BottleID(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_BottleID")
    End Function

    Public Function HasH_ClientMethodCode(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_ClientMethodCode")
    End Function

    Public Function HasH_ClientMethodModificationDescription(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_ClientMethodModificationDescription")
    End Function

    Public Function HasH_ClientMethodModificationID(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_ClientMethodModificationID")
    End Function

    Public Function HasH_ClientMethodName(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_ClientMethodName")
    End Function

    Public Function HasH_ClientMethodSource(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_ClientMethodSource")
    End Function

    Public Function HasH_ClientMethodVersion(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_ClientMethodVersion")
    End Function

    Public Function HasH_HandledDate(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_HandledDate")
    End Function

    Public Function HasH_HandlingBatch(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_HandlingBatch")
    End Function

    Public Function HasH_HandlingType(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_HandlingType")
    End Function

    Public Function HasH_InitialAmount(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_InitialAmount")
    End Function

    Public Function HasH_LabMethodID(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_LabMethodID")
    End Function

    Public Function HasH_LabMethodName(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_LabMethodName")
    End Function

    Public Function HasH_MethodCode(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_MethodCode")
    End Function

    Public Function HasH_MethodID(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_MethodID")
    End Function

    Public Function HasH_MethodModificationDescription(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_MethodModificationDescription")
    End Function

    Public Function HasH_MethodModificationID(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_MethodModificationID")
    End Function

    Public Function HasH_MethodName(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_MethodName")
    End Function

    Public Function HasH_MethodSource(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_MethodSource")
    End Function

    Public Function HasH_ProcedureID(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_ProcedureID")
    End Function

    Public Function HasH_ProcedureName(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_ProcedureName")
    End Function

    Public Function HasH_SampleAmount(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("H_SampleAmount")
    End Function

    Public Function HasAG_Comment(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("AG_Comment")
    End Function

    ''' <summary>
    ''' Characteristic rows keep their type in a different column for each table, so the row's own
    ''' table name picks the column to test. A PrepPlusCleanCharacteristics row checks
    ''' A_PPC_C_CharacteristicType, a HandlingCharacteristics row checks H_C_CharacteristicType, and
    ''' a row from any other table checks a plain CharacteristicType column. The table-name match is
    ''' case-sensitive.
    ''' </summary>
    Public Function HasCharacteristicType(ByVal eddRow As DataRow) As Boolean
        Select Case eddRow.Table.TableName
            Case "PrepPlusCleanCharacteristics"
                Return Not eddRow.IsNull("A_PPC_C_CharacteristicType")
            Case "HandlingCharacteristics"
                Return Not eddRow.IsNull("H_C_CharacteristicType")
            Case Else
                Return Not eddRow.IsNull("CharacteristicType")
        End Select
    End Function

    Public Function HasClientID(ByVal eddRow As DataRow) As Boolean
        Return Not eddRow.IsNull("ClientID")
    End Function

#End Region

    ''' <summary>
    ''' Turns yes/no text into single letters without regard to case: "Yes" or "yes" becomes "Y",
    ''' and "NO" becomes "N". Any other text, such as "Y" or "maybe", and a DBNull value come back
    ''' unchanged as the original cell object.
    ''' </summary>
    Private Function ConvertToYN(ByVal eddRow As System.Data.DataRow, ByVal column As String) As Object
        If Not eddRow.IsNull(column) Then
            Dim val = eddRow(column).ToString.ToUpper
            Select Case val
                Case "YES"
                    Return "Y"
                Case "NO"
                    Return "N"
            End Select
        End If

        ' Reached for null cells and for text other than yes/no, so the caller gets the untouched
        ' cell value.
        Return eddRow(column)
    End Function

    ''' <summary>
    ''' Gets the XPath used to load the given column.
    ''' </summary>
    ''' <param name="column">The column whose XmlXPath tag will be retrieved.</param>
    Public Overrides Function GetLoadingColumnXpath(ByVal filename As String, ByVal column As EddColumn, ByRef sectionNode As XmlNode) As String
        ' Only the two characteristic tables get their paths rewritten, and only when the current
        ' section node is itself a characteristic element (names compared case-insensitively).
        ' Everything else gets the column's configured XmlXPath as it stands.
        If column.Table.TableName = "PrepPlusCleanCharacteristics" OrElse column.Table.TableName = "HandlingCharacteristics" Then
            ' Characteristic elements are child elements of the first (or only)
            ' characteristic element within a results element.  The first characteristic
            ' element is the one that contains the characteristic type/value pairs.  The
            ' rest of the characteristic elements contain other values, for which a new row
            ' should not be created.

            If sectionNode.LocalName.ToLower = "characteristic" Then

                ' If the characteristic element is the characteristic type/value element, its
                ' information will be accessible by searching for its child elements, not its
                ' following siblings
                If column.XmlXPath.StartsWith("../") Then
                    ' The context node is one level deeper than the path was written for, so one
                    ' more parent step is added: "../Result" becomes "../../Result".
                    Return "../" & column.XmlXPath
                ElseIf column.XmlXPath.StartsWith("./") AndAlso Not column.ColumnName.ToLower.Contains("characteristic") Then
                    ' Prefixing "." turns "./Amount" into "../Amount", so a column whose name
                    ' lacks "characteristic" is read from the characteristic element's parent,
                    ' that is, from its siblings. Columns whose name contains "characteristic"
                    ' keep "./" and read the element's own children.
                    Return "." & column.XmlXPath
                End If
            End If
        End If

        ' This is reached by other tables, by section nodes that are not characteristic elements,
        ' and by paths that start with neither "../" nor "./".
        Return column.XmlXPath
    End Function

    Public Overrides Sub CustomColumnLoading(ByVal filename As String, ByVal column As EddColumn, ByRef parentNode As XmlNode, ByVal eddRow As DataRow, ByVal xNsp As System.Xml.XmlNamespaceManager)
        ' Only DateTime-typed columns whose DateTimeType is DateTime or Time are parsed here,
        ' using the file's own date pattern. Other date columns, and all non-date columns except
        ' DateFormat, are not touched by this method.
        If column.DefinedTypeCode = TypeCode.DateTime AndAlso (column.DateTimeType = EddColumn.DateTimeTypes.DateTime OrElse column.DateTimeType = EddColumn.DateTimeTypes.Time) Then
            'Any parent-child relationship
            If column.XmlXPath.Length > 0 Then
                ' The path goes through GetLoadingColumnXpath so characteristic rows use the same
                ' rewritten location. "/text()" selects the text node, so its Value is the raw
                ' date string.
                Dim fullXmlPath = GetLoadingColumnXpath(filename, column, parentNode) & "/text()"
                ' Selection uses xNsp, so namespace prefixes in the configured path resolve
                ' against the document's namespaces.
                Dim childColNode As XmlNode = parentNode.SelectSingleNode(fullXmlPath, xNsp)

                ' If the element or its text is missing, the column is not assigned and keeps
                ' whatever the row already held.
                If Not childColNode Is Nothing Then
                    Dim customProv As CultureInfo = CultureInfo.InvariantCulture
                    Dim dateVal As Date
                    ' Three patterns are tried in turn, with the invariant culture and no extra
                    ' styles: the file's pattern as given, then the lowercased pattern with the
                    ' month token uppercased, then the same with the hour token uppercased as
                    ' well. For a file pattern "MM/DD/YYYY HH:MM:SS" the variants are the
                    ' original, "MM/dd/yyyy hh:mm:ss" and "MM/dd/yyyy HH:mm:ss". A value like
                    ' "03/15/2020 14:30:00" fails the first two and parses with the third. An
                    ' empty dateFormat skips all three attempts.
                    If dateFormat.Length > 0 AndAlso Date.TryParseExact(childColNode.Value, dateFormat, customProv, Globalization.DateTimeStyles.None, dateVal) Then
                        eddRow.Item(column.ColumnName) = dateVal
                    ElseIf dateFormat.Length > 0 AndAlso Date.TryParseExact(childColNode.Value, ConvertMonthsToUpper(dateFormat.ToLower), customProv, Globalization.DateTimeStyles.None, dateVal) Then
                        ' Keeps the variant that worked, so the next DateTime column tries it
                        ' first.
                        dateFormat = ConvertMonthsToUpper(dateFormat.ToLower)
                        eddRow.Item(column.ColumnName) = dateVal
                    ElseIf dateFormat.Length > 0 AndAlso Date.TryParseExact(childColNode.Value, ConvertHoursToUpper(ConvertMonthsToUpper(dateFormat.ToLower)), customProv, Globalization.DateTimeStyles.None, dateVal) Then
                        ' Stores the month-and-hour variant for the same reason, so later values
                        ' parse on the first attempt.
                        dateFormat = ConvertHoursToUpper(ConvertMonthsToUpper(dateFormat.ToLower))
                        eddRow.Item(column.ColumnName) = dateVal
                    Else
                        ' When no pattern parses the value, the raw text is assigned to the column
                        ' instead of a Date.
                        eddRow.Item(column.ColumnName) = childColNode.Value
                    End If
                End If
            End If
        ElseIf column.ColumnName = "DateFormat" Then
            'Note: Action added to look for DateFormat in Activity table.
            If column.XmlXPath.Length > 0 Then
                ' Reads the DateFormat element's text relative to the section node, without the
                ' characteristic path rewriting used for date columns.
                Dim dateFormatNode As XmlNode = parentNode.SelectSingleNode(column.XmlXPath & "/text()", xNsp)
                If Not dateFormatNode Is Nothing Then
                    ' Stores the pattern in the shared field, which the date branch above parses
                    ' with, as well as in the row.
                    dateFormat = dateFormatNode.Value
                    eddRow.Item(column.ColumnName) = dateFormatNode.Value
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Treats the column's XmlXPath as a list of alternative paths separated by "|" and tries them
    ''' in order. It returns the InnerText of the first node whose text is not blank after trimming,
    ''' though the returned text itself is not trimmed. With "A|B", a node A holding only spaces is
    ''' skipped and B's text is returned. If no path yields text, DBNull.Value is returned.
    ''' </summary>
    Private Function FindFirstNodeValue(ByVal column As EddColumn, ByRef parentNode As XmlNode) As Object
        ' Evaluating each branch on its own gives a fixed priority order. A single XPath union
        ' would instead return its first node in document order.
        Dim xPaths = column.XmlXPath.Split("|"c)
        For Each xPath As String In xPaths
            Dim colNode = parentNode.SelectSingleNode(xPath)
            If Not colNode Is Nothing AndAlso colNode.InnerText.Trim.Length > 0 Then
                Return colNode.InnerText
            End If
        Next

        Return DBNull.Value
    End Function

    ''' <summary>
    ''' Uppercases the month token in an already lowercased pattern so that "MM" means months again,
    ''' while minutes stay lowercase. The lookarounds reject an "m" next to ":", "h" or "s", as in
    ''' "hh:mm:ss". The inner Match finds the first month token, and every match in the Replace
    ''' becomes that token uppercased. For "mm/dd/yyyy hh:mm:ss", the leading "mm" becomes "MM" and
    ''' the minutes are untouched, giving "MM/dd/yyyy hh:mm:ss".
    ''' </summary>
    Private Function ConvertMonthsToUpper(ByVal dateFormat As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(dateFormat, "(?<!:)(?<!h)(?<!s)(((?<!m)m(?!m))|mm)(?!:)(?!h)(?!s)", System.Text.RegularExpressions.Regex.Match(dateFormat, "(?<!:)(?<!h)(?<!s)(((?<!m)m(?!m))|mm)(?!:)(?!h)(?!s)").Value.ToUpper)
    End Function

    ''' <summary>
    ''' Turns the 12-hour token into the 24-hour one. The inner Match takes the first "hh" (or a
    ''' lone "h" with its neighbouring characters), and every match in the Replace is replaced with
    ''' that text uppercased, so "MM/dd/yyyy hh:mm:ss" becomes "MM/dd/yyyy HH:mm:ss". The Match runs
    ''' on a lowercased copy, while the Replace runs on the pattern as passed, so an "HH" that is
    ''' already uppercase is not replaced.
    ''' </summary>
    Private Function ConvertHoursToUpper(ByVal dateFormat As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(dateFormat, "([^h]h[^h])|hh", System.Text.RegularExpressions.Regex.Match(dateFormat.ToLower, "([^h]h[^h])|hh").Value.ToUpper)
    End Function

    ''' <summary>
    ''' Mirrors GetLoadingColumnXpath so characteristic values are written to the same places they
    ''' are read from. In a characteristic section node, "../X" becomes "../../X", and for columns
    ''' whose name lacks "characteristic", "./X" becomes "../X". A change to either method needs the
    ''' same change in the other, or saved files will not load back into the same columns.
    ''' </summary>
    Public Overrides Function GetSavingColumnXpath(ByVal column As EddColumn, ByRef currentNode As System.Xml.XmlNode) As String
        If column.Table.TableName = "PrepPlusCleanCharacteristics" OrElse column.Table.TableName = "HandlingCharacteristics" Then
            ' Characteristic elements are child elements of the first (or only)
            ' characteristic element within a results element.  The first characteristic
            ' element is the one that contains the characteristic type/value pairs.  The
            ' rest of the characteristic elements contain other values, for which a new row
            ' should not be created.

            If currentNode.LocalName.ToLower = "characteristic" Then

                ' If the characteristic element is the characteristic type/value element, its
                ' information will be accessible by searching for its child elements, not its
                ' following siblings
                If column.XmlXPath.StartsWith("../") Then
                    Return "../" & column.XmlXPath
                ElseIf column.XmlXPath.StartsWith("./") AndAlso Not column.ColumnName.ToLower.Contains("characteristic") Then
                    Return "." & column.XmlXPath
                End If
            End If
        End If

        Return column.XmlXPath
    End Function

    ''' <summary>
    ''' For the Analysis section only (table name compared case-insensitively), narrows the parent
    ''' query so it matches only nodes that have no Analysis child element yet. If the last step
    ''' already has a predicate, the condition goes inside it; otherwise a new predicate is
    ''' appended. Other sections get the query back unchanged.
    ''' </summary>
    Public Overrides Function UpdateSaveQuery(ByVal section As EarthSoft.EDP.EddTable, ByVal rowParentQuery As String, ByVal eddRow As System.Data.DataRow) As String
        If section.TableName.ToLower = "analysis" Then
            ' Comparing the last "]" with the last "/" shows whether the final step carries a
            ' predicate. In "Sample[@ID='1']" the bracket comes after any slash, giving
            ' "Sample[@ID='1' and not(Analysis)]". In "Samples[@x='1']/Sample" the bracket comes
            ' earlier, giving "Samples[@x='1']/Sample[not(Analysis)]". A query with no "]" gives
            ' -1 and also takes the append branch.
            Dim parenlastindex = rowParentQuery.LastIndexOf("]")
            Dim slashLastIndex = rowParentQuery.LastIndexOf("/")
            If parenlastindex >= 0 AndAlso parenlastindex > slashLastIndex Then
                rowParentQuery = rowParentQuery.Insert(parenlastindex, " and not(Analysis)")
            Else
                rowParentQuery = rowParentQuery & "[not(Analysis)]"
            End If
        End If

        Return rowParentQuery
    End Function

    ''' <summary>
    ''' Makes sure the saved section carries a DateFormat element with text; the row's own
    ''' DateFormat value is never written here. An element that already has text is left alone, an
    ''' empty element gets the default text, and a missing element is created with the default text.
    ''' </summary>
    Public Overrides Sub CustomColumnSaving(ByVal column As EarthSoft.EDP.EddColumn, ByRef sectionNode As System.Xml.XmlNode, ByVal eddRow As System.Data.DataRow, ByRef xDoc As System.Xml.XmlDocument, ByVal xNsp As System.Xml.XmlNamespaceManager)
        If column.ColumnName = "DateFormat" Then
            ' Both lookups run relative to the section node and without the namespace manager.
            Dim dateFormatNode = sectionNode.SelectSingleNode(column.XmlXPath)
            Dim dateFormatTxtNode = sectionNode.SelectSingleNode(column.XmlXPath & "/text()")
            If dateFormatTxtNode Is Nothing AndAlso Not dateFormatNode Is Nothing Then
                ' Creates a text node owned by xDoc and fills it with the default pattern: the
                ' current culture's short date pattern plus 24-hour time, for example "M/d/yyyy
                ' HH:mm:ss" under en-US. The written pattern therefore depends on the culture of
                ' the machine that saves the file.
                dateFormatTxtNode = xDoc.CreateNode(XmlNodeType.Text, Nothing, Nothing)
                dateFormatTxtNode.Value = String.Format("{0} {1}", DateTimeFormatInfo.CurrentInfo.ShortDatePattern, "HH:mm:ss")
                dateFormatNode.AppendChild(dateFormatTxtNode)
            ElseIf dateFormatNode Is Nothing Then
                ' The new element is named after the column rather than the XmlXPath, has no
                ' namespace URI, and is appended as the last child of the section node.
                dateFormatNode = xDoc.CreateElement(column.ColumnName, Nothing)
                sectionNode.AppendChild(dateFormatNode)
                dateFormatTxtNode = xDoc.CreateNode(XmlNodeType.Text, Nothing, Nothing)
                dateFormatTxtNode.Value = String.Format("{0} {1}", DateTimeFormatInfo.CurrentInfo.ShortDatePattern, "HH:mm:ss")
                dateFormatNode.AppendChild(dateFormatTxtNode)
            End If
        End If
    End Sub
End Class
