Imports EarthSoft.EDP
Imports EarthSoft.Common

Partial Public Class SEDDHandler
    Inherits EddCustomHandler

    ''' <summary>
    ''' ClientMethodID value for the ISM01.2 rules. The error messages below apply their ISM01.2
    ''' conditions when ClientMethodID has this value.
    ''' </summary>
    Private Const METHOD_ISM012 As String = "ISM01.2"
    ''' <summary>
    ''' ClientMethodID value for the 8260B rules. The error messages below apply their 8260B
    ''' conditions when ClientMethodID has this value.
    ''' </summary>
    Private Const METHOD_8260B As String = "8260B"

    ''' <summary>
    ''' Format definition received in AddDataHandlers; it stays Nothing until the host calls that
    ''' method.
    ''' </summary>
    Private Efd As EddFormatDefinition
    ''' <summary>
    ''' Lookup of matrix value to medium value, built from the schema's matrix enumeration in
    ''' AddDataHandlers. It has one row per enumeration facet with a non-blank value, and medium is
    ''' an empty string when the facet has no extra attribute.
    ''' </summary>
    Private mediumMatrix As DataTable
    ''' <summary>
    ''' Cached in AddDataHandlers so the same table instance receives the ColumnChanged
    ''' subscription.
    ''' </summary>
    Private AnalysisAnalyteGroups As DataTable
    ''' <summary>
    ''' Held as EddTable rather than DataTable because its AfterDataLoad event and
    ''' OnColumnChanged(row, column) overload are EddTable members.
    ''' </summary>
    Private SamplePlusCharacteristics As EddTable
    ''' <summary>
    ''' Column names filled in by the constructor; the list is not read anywhere in this class.
    ''' </summary>
    Private dupColumns As New List(Of String)()
    ''' <summary>
    ''' QC sample types grouped under ISM01.2, stored in lower case with underscores, for example
    ''' "field_sample".
    ''' </summary>
    Private _methodIsm012_SampleTypes As New List(Of String)()
    ''' <summary>
    ''' QC sample types grouped under 8260B; unlike the ISM01.2 list it includes the two
    ''' "_duplicate" spike variants.
    ''' </summary>
    Private _method8260b_SampleTypes As New List(Of String)()

    ''' <summary>
    ''' Starts empty and is not assigned anywhere in this class.
    ''' </summary>
    Private dateFormat As String = String.Empty

    ''' <summary>
    ''' Constructor
    ''' </summary>
    Public Sub New()
        ' keep an up-to-date mapping of MatrixMedium to MatrixID to gather valid values
        mediumMatrix = New DataTable()
        ' Columns added by name only default to String, so both columns hold the trimmed facet
        ' text as read from the schema.
        mediumMatrix.Columns.Add("medium")
        mediumMatrix.Columns.Add("matrix")

        ''' Create a list of columns to be picked up
        ''' in the duplicate check for SamplePlusCharacteristicsTable
        dupColumns.Add("ClientMethodCode")
        dupColumns.Add("ClientMethodID")
        dupColumns.Add("ClientMethodModificationDescription")
        dupColumns.Add("ClientMethodModificationID")
        dupColumns.Add("ClientMethodName")
        dupColumns.Add("ClientMethodSource")
        dupColumns.Add("ClientMethodVersion")
        dupColumns.Add("LabID")
        dupColumns.Add("LabMethodID")
        dupColumns.Add("LabMethodName")
        dupColumns.Add("LabName")
        dupColumns.Add("MethodID")
        dupColumns.Add("MethodModificationDescription")
        dupColumns.Add("MethodModificationID")
        dupColumns.Add("MethodName")
        dupColumns.Add("MethodVersion")
        dupColumns.Add("MethodName")
        dupColumns.Add("MethodName")
        dupColumns.Add("MethodName")

        ''' Populate SampleType lists
        _methodIsm012_SampleTypes.Add("field_sample")
        ' Seven ISM01.2 types, added in the same lower-case form as the first.
        _methodIsm012_SampleTypes.Add("matrix_spike")
        _methodIsm012_SampleTypes.Add("duplicate")
        _methodIsm012_SampleTypes.Add("laboratory_control_sample")
        _methodIsm012_SampleTypes.Add("method_blank")
        _methodIsm012_SampleTypes.Add("post_digestion_spike")
        _methodIsm012_SampleTypes.Add("serial_dilution")
        _methodIsm012_SampleTypes.Add("non-client_sample")

        ' Seven 8260B types; field_sample, method_blank, duplicate, matrix_spike and
        ' laboratory_control_sample appear in both lists.
        _method8260b_SampleTypes.Add("field_sample")
        _method8260b_SampleTypes.Add("method_blank")
        _method8260b_SampleTypes.Add("duplicate")
        _method8260b_SampleTypes.Add("matrix_spike")
        _method8260b_SampleTypes.Add("matrix_spike_duplicate")
        _method8260b_SampleTypes.Add("laboratory_control_sample")
        _method8260b_SampleTypes.Add("laboratory_control_sample_duplicate")
    End Sub

    ''' <summary>
    ''' Adds this class to Efd to listen for data events
    ''' </summary>
    Public Overrides Sub AddDataHandlers(ByRef Efd As EddFormatDefinition)
        ' The parameter shadows the field, so Me is needed to store it; the table loop near the
        ' end of this method reads the stored field.
        Me.Efd = Efd

        ' These lookups and the AddHandler calls below run before the Try block, so every table
        ' named here must exist in the format definition for registration to finish.
        Me.AnalysisAnalyteGroups = Efd.Tables("AnalysisAnalyteGroups")

        ' The cast gives access to AfterDataLoad, which a plain DataTable does not raise.
        Me.SamplePlusCharacteristics = CType(Efd.Tables("SamplePlusCharacteristics"), EddTable)

        'Automatically throw events when ColumnChanged
        AddHandler Efd.Tables("AnalysisAnalytes").ColumnChanged, AddressOf CheckAnalysisAnalytes
        AddHandler Me.AnalysisAnalyteGroups.ColumnChanged, AddressOf CheckAnalysisAnalyteGroups
        AddHandler Efd.Tables("AnalysisGroupAnalytes").ColumnChanged, AddressOf CheckAnalysisGroupAnalytes
        AddHandler Efd.Tables("AnalysisGroupAnalyteGroups").ColumnChanged, AddressOf CheckAnalysisGroupAnalyteGroups
        AddHandler Efd.Tables("ContactInformation").ColumnChanged, AddressOf CheckContactInformation
        AddHandler Efd.Tables("Header").ColumnChanged, AddressOf CheckHeader
        AddHandler Efd.Tables("HandlingCharacteristics").ColumnChanged, AddressOf CheckHandlingCharacteristics
        AddHandler Efd.Tables("PrepPlusCleanCharacteristics").ColumnChanged, AddressOf CheckPrepPlusCleanCharacteristics
        AddHandler Efd.Tables("ReportedResults").ColumnChanged, AddressOf CheckReportedResults
        AddHandler Me.SamplePlusCharacteristics.ColumnChanged, AddressOf CheckSamplePlusCharacteristics
        ' Only SamplePlusCharacteristics gets the post-load pass, so only its
        ' OriginalClientSampleID values are re-checked after loading.
        AddHandler Me.SamplePlusCharacteristics.AfterDataLoad, AddressOf AfterDataLoad


        ' at this point we should have a fully populated enumeration, let's use it to populate a DataSet
        ' to use as a list of aceeptable values
        Dim enu As New EddEnumeration()
        ' Any failure while reading the schema is reported through Message.Show and ends the scan.
        ' Rows already added to mediumMatrix remain, and no column receives the enumeration.
        Try
            ' Only includes whose location contains "-enum", compared case-insensitively, are
            ' searched for the matrix type.
            For Each incl As System.Xml.Schema.XmlSchemaInclude In Efd.Schema.Includes
                ' only care about the Enumeration.xsd file
                If incl.SchemaLocation.ToLower().Contains("-enum") Then
                    ' Each top-level item of that include is cast to a simple type, so any other
                    ' kind of item raises an exception that ends the whole scan in the Catch.
                    For Each item As Xml.Schema.XmlSchemaObject In incl.Schema.Items
                        ' find the matrix enumeration
                        Dim typename As String = CType(item, Xml.Schema.XmlSchemaSimpleType).Name
                        ' get the matrix
                        If typename.ToLower() = "matrix" Then
                            ' loop through each facet
                            Dim matrixEnu As Xml.Schema.XmlSchemaSimpleTypeRestriction = CType(CType(item, Xml.Schema.XmlSchemaSimpleType).Content, Xml.Schema.XmlSchemaSimpleTypeRestriction)
                            For Each fac As Xml.Schema.XmlSchemaObject In matrixEnu.Facets
                                ' we want to record the facet value and the file it's found in
                                If fac.GetType().Name = "XmlSchemaEnumerationFacet" Then
                                    Dim matrixID As String = CType(fac, Xml.Schema.XmlSchemaEnumerationFacet).Value.Trim
                                    Dim mediumMatrx As String = String.Empty
                                    ' get our MatrixMedium annotation
                                    If CType(fac, Xml.Schema.XmlSchemaEnumerationFacet).UnhandledAttributes IsNot Nothing AndAlso CType(fac, Xml.Schema.XmlSchemaEnumerationFacet).UnhandledAttributes.Length > 0 Then
                                        mediumMatrx = CType(fac, Xml.Schema.XmlSchemaEnumerationFacet).UnhandledAttributes(0).Value.Trim()

                                        ' Several matrices can share one medium, so this check
                                        ' keeps the list distinct. For example, two facets
                                        ' annotated with the same medium add one entry.
                                        If Not enu.Contains(mediumMatrx) Then
                                            enu.Add(mediumMatrx)
                                        End If
                                    End If

                                    ' add the mediumMatrix and matrixID to the list
                                    If matrixID.Length > 0 Then
                                        Dim row As DataRow = Me.mediumMatrix.NewRow()
                                        row("medium") = mediumMatrx
                                        row("matrix") = matrixID
                                        Me.mediumMatrix.Rows.Add(row)
                                    End If
                                End If
                            Next
                        End If
                    Next
                End If
            Next

            ' populate the enumeration
            For Each dt As DataTable In Me.Efd.Tables
                ' A table qualifies only if it has both MatrixMedium and MatrixID and its
                ' MatrixMedium column is an EddColumn. A plain DataColumn has no Enumeration
                ' property, so the type test guards the cast.
                If dt.Columns.Contains("MatrixMedium") AndAlso dt.Columns.Contains("MatrixID") AndAlso TypeOf dt.Columns("MatrixMedium") Is EddColumn Then
                    Dim col As EddColumn = CType(dt.Columns("MatrixMedium"), EddColumn)
                    ' All qualifying columns share the same enumeration object rather than
                    ' separate copies.
                    col.Enumeration = enu
                End If
            Next
        Catch ex As Exception
            ' The exception is shown and the method returns normally, leaving the handler
            ' subscribed even when no enumeration was set.
            Message.Show(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Error Messages
    ''' </summary>
    Public Overrides Function ErrorMessage(ByVal err As EarthSoft.EDP.EddErrors) As String
        ' The error enum is converted to its integer value. Codes 1 through 26 are this format's
        ' own rules; any other code falls through to the base class text.
        Select Case CInt(err)
            Case 1
                Return "Value must be 'USEPA_CLP' if ClientMethodID='ISM01.2' and QCType='Field_Sample', 'Matrix_Spike', 'Duplicate', 'Laboratory_Control_Sample', 'Method_Blank', 'Post_Digestion_Spike', 'Serial_Dilution', or 'Non-Client_Sample'."
            Case 2
                Return "If ClientMethodID='ISM01.2' and QCType='Field_Sample', 'Matrix_Spike', 'Duplicate', 'Post_Digestion_Spike', or 'Serial_Dilution' then MethodLevel must be 'Low' or 'Medium'." & Environment.NewLine & _
                        "If ClientMethodID='8260B' and QCType='Field_Sample', 'Matrix_Spike', 'Matrix_Spike_Duplicate', 'Duplicate', 'Laboratory_Control_Sample', 'Laboratory_Control_Sample_Duplicate', or 'Method_Blank' then MethodLevel must be 'Low', 'Medium', or 'High'."
            Case 3
                ' Matches the medium-to-matrix pairing that mediumMatrix records from the schema.
                Return "MatrixMedium does not belong to the selected MatrixID."
            Case 4
                Return "If ClientMethodID='ISM01.2' and QCType='Matrix_Spike', 'Duplicate', 'Laboratory_Control_Sample', 'Method_Blank', 'Post_Digestion_Spike', or 'Serial_Dilution' then QCCategory must be 'Blank' for Method_Blank; 'Spike' for Matrix_Spike and Post_Digestion_Spike; 'Blank_Spike' for Laboratory_Control_Spike; 'Duplicate' for Duplicate; or 'Serial_Dilution' for Serial_Dilution." & Environment.NewLine & _
                        "If ClientMethodID='8260B' and QCType='Matrix_Spike', 'Matrix_Spike_Duplicate', 'Duplicate', 'Laboratory_Control_Sample', 'Laboratory_Control_Sample_Duplicate', or 'Method_Blank' then QCCategory must be 'Blank' for Method_Blank; 'Spike' for Matrix_Spike; 'Spike_Duplicate' for Matrix_Spike_Duplicate; 'Blank_Spike' for Laboratory_Control_Spike; 'Blank_Spike_Duplicate' for Laboratory_Control_Spike_Duplicate; 'Duplicate' for Duplicate."
            Case 5
                Return "If ClientMethodID='ISM01.2' and QCType='Field_Sample', 'Matrix_Spike', 'Matrix_Spike_Duplicate', 'Duplicate', 'Laboratory_Control_Sample', 'Laboratory_Control_Sample_Duplicate', 'Method_Blank', or 'Non-Client_Sample' then MethodID must be 'ISM01.2'."
            Case 6
                Return "If ClientMethodID='ISM01.2' and QCType='Matrix_Spike', 'Duplicate', 'Laboratory_Control_Sample', 'Method_Blank', 'Post_Digestion_Spike', or 'Serial_Dilution' then QCLinkage must be 'LabReportingBatch' for Matrix_Spike, Post_Digestion_Spike, Duplicate, and Serial_Dilution; 'PreparationBatch' for Method_Blank and Laboratory_Control_Spike."
            Case 7
                Return "If ClientMethodID='8260B' and QCType='Matrix_Spike', 'Matrix_Spike_Duplicate', 'Duplicate', 'Laboratory_Control_Sample', 'Laboratory_Control_Sample_Duplicate', or 'Method_Blank' then QCLinkage must be 'MethodBatch' for Duplicate, Matrix_Spike, and Matrix_Spike_Duplicate; 'PreparationBatch for Method_Blank, Laboratory_Control_Spike, and Laboratory_Control_Spike_Duplicate."
            Case 8
                Return "If ClientMethodID='ISM01.2' and QCType='Field_Sample', 'Matrix_Spike', 'Duplicate', 'Laboratory_Control_Sample', 'Method_Blank', 'Post_Digestion_Spike', or 'Serial_Dilution' then DetectionLimitType must be 'MDL_sa'."
            Case 9
                Return "If ClientMethodID='ISM01.2' and QCType='Serial_Dilution' then PercentDifferenceLimitType must be 'Method'."
            Case 10
                Return "If ClientMethodID='ISM01.2' and QCType='Field_Sample', 'Matrix_Spike', 'Duplicate', 'Laboratory_Control_Sample', 'Method_Blank', 'Post_Digestion_Spike', or 'Serial_Dilution' then QuantitationLimitType must be 'CRQL_sa'."
            Case 11
                Return "If ClientMethodID='ISM01.2' and QCType='Field_Sample', 'Matrix_Spike', 'Duplicate', 'Laboratory_Control_Sample', 'Method_Blank', 'Post_Digestion_Spike', or 'Serial_Dilution' then PreparationType must be 'Preparation'."
            Case 12
                Return "Value must be 'MDL' if ClientMethodID='ISM01.2' and QCType='Field_Sample', 'Matrix_Spike', 'Duplicate', 'Laboratory_Control_Sample', 'Method_Blank', 'Post_Digestion_Spike', or 'Serial_Dilution'."
            Case 13
                Return "If ClientMethodID='ISM01.2' and QCType='Field_Sample', 'Matrix_Spike', 'Duplicate', 'Laboratory_Control_Sample', 'Method_Blank', 'Post_Digestion_Spike', or 'Serial_Dilution' then QuantitationLimitType must be 'CRQL'."
            Case 14
                Return "If ClientMethodID='ISM01.2' and QCType='Field_Sample', 'Matrix_Spike', 'Duplicate', 'Laboratory_Control_Sample', 'Method_Blank', 'Post_Digestion_Spike', or 'Serial_Dilution' then PreparationType must be 'Automated' or 'Manual'."
            Case 15
                Return "If ClientMethodID='8260B' and QCType='Field_Sample', 'Matrix_Spike', 'Matrix_Spike_Duplicate', 'Duplicate', 'Laboratory_Control_Sample', 'Laboratory_Control_Sample_Duplicate', or 'Method_Blank' then ClientMethodType must be 'GCMS_Internal_Standard'."
            Case 16
                Return "If ClientMethodID='ISM01.2' and QCType='Field_Sample', 'Matrix_Spike', 'Matrix_Spike_Duplicate', 'Duplicate', 'Laboratory_Control_Sample', 'Laboratory_Control_Sample_Duplicate', or 'Method_Blank' then AnalyteNameContext must be 'CAS'."
            Case 17
                ' These rules depend on OriginalClientSampleID, which AfterDataLoad re-checks once
                ' every row has been loaded.
                Return "If QCCategory equals Duplicate, Serial_Dilution, Spike, or Spike_Duplicate then OriginalClientSampleID is required. If OriginalLabSampleID is populated then OriginalClientSampleID must not be populated."
            Case 18
                Return "If QCCategory='Blank_Spike_Duplicate' then OriginalLabSampleID is required. If OriginalClientSampleID is populated then OriginalLabSampleID must not be populated."
            Case 19
                Return "If QCCategory is populated then QCType cannot equal 'Field_Sample'."
            Case 20
                Return "If ShippingBatch is populated then CustodyID is required."
            Case 21
                ' The ## suffix covers two-digit values from 01 to 99.
                Return "A_OriginalLabAnalysisID is required if A_AnalysisType equal to 'Dilution-##' or 'Reinjection-##', where ## can be any integer starting at '01' and incrementing up to '99'."
            Case 22
                Return "If ClientMethodID='ISM01.2' and QCType='Field_Sample', 'Matrix_Spike', 'Duplicate', 'Laboratory_Control_Sample', 'Method_Blank', 'Post_Digestion_Spike', or 'Serial_Dilution' then ProjectID is required." & _
                       "If ClientMethodID='8260B' and QCType='Field_Sample', 'Matrix_Spike', 'Matrix_Spike_Duplicate', 'Duplicate', 'Laboratory_Control_Sample', 'Laboratory_Control_Spike_Duplicate', or 'Method_Blank' then ProjectID is required."
            Case 23
                ' Shared by any ID/name column pair, so the message names neither column.
                Return "If ID or name is populated then the other is required."
            Case 24
                Return "OriginalClientSampleID and OriginalLabSampleID cannot both be populated."
            Case 25
                Return "Result is required if ResultType is '='."
            Case 26
                Return "Qualifiers is required if ResultType='Not_Detected'."
            Case Else
                ' Codes this class does not define keep the base handler's message.
                Return MyBase.ErrorMessage(err)
        End Select
    End Function

    ''' <summary>
    ''' Re-raises the column check on OriginalClientSampleID for every row once the data is loaded
    ''' </summary>
    Private Sub AfterDataLoad(ByVal table As EddTable)
        ' make sure originalClientSampleID gets on the cross-reference list
        If table.Columns.Contains("OriginalClientSampleID") Then
            ' An empty table or one without the column does nothing. Otherwise each row triggers
            ' one notification, including rows whose value is blank.
            For Each row As DataRow In table.Rows
                ' Re-raises the column-changed notification without changing the value, so
                ' handlers subscribed to this table run again for every row once the full data set
                ' is present. A reference to a row that loads later can then be resolved.
                table.OnColumnChanged(row, table.Columns("OriginalClientSampleID"))
            Next
        End If
    End Sub

    ''' <summary>
    ''' The two shared checks run on every column change with the "A_" prefix; the Select then runs
    ''' only the rules that depend on the changed column.
    ''' </summary>
    Private Sub CheckAnalysisAnalytes(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        CheckSamplePlusMethod(e, "A_")
        CheckAnalysis(e, "A_")
        Select Case e.Column.ColumnName
            ' Many rules are conditioned on ClientMethodID and QCType, so changing either one
            ' re-runs all of them for the row.
            Case "A_ClientMethodID", "QCType"
                ERR55(e)
                ERR57(e)
                ERR58(e)
                ERR59(e)
                ERR60(e)
                ERR61(e)
                ERR62(e)
                ERR64(e)
                ERR79(e)
                ERR80(e)
                ERR81(e)
                ERR82(e)
                ' ERR87 and ERR88 receive their column names, so the same checks can serve tables
                ' with other prefixes.
                ERR87(e, "A_A_AnalyteName", "A_ClientMethodID")
                ERR88(e, "A_A_AnalyteNameContext", "A_ClientMethodID")
            Case "A_A_AnalyteName"
                ERR87(e, "A_A_AnalyteName", "A_ClientMethodID")
            Case "A_A_AnalyteNameContext"
                ERR88(e, "A_A_AnalyteNameContext", "A_ClientMethodID")
            Case "A_A_ClientAnalyteName"
                ERR55(e)
            Case "A_A_DetectionLimit"
                ' ERR01 takes the units column first and the value column second. It is called
                ' from both columns so the pair is re-checked whichever one is edited.
                ERR01(e, "A_A_DetectionLimitUnits", "A_A_DetectionLimit")
            Case "A_A_DetectionLimitType"
                ERR57(e)
            Case "A_A_DetectionLimitUnits"
                ERR01(e, "A_A_DetectionLimitUnits", "A_A_DetectionLimit")
            Case "A_A_ExpectedResult"
                ERR01(e, "A_A_ExpectedResultUnits", "A_A_ExpectedResult")
                ERR79(e)
            Case "A_A_ExpectedResultUnits"
                ERR01(e, "A_A_ExpectedResultUnits", "A_A_ExpectedResult")
            Case "A_A_LabQualifiers"
                ERR96(e, "A_A_LabQualifiers", "A_A_ResultType")
            Case "A_A_LotNumber"
                ERR59(e)
            Case "A_A_PeakID"
                ERR60(e)
            Case "A_A_PercentRecovery"
                ERR58(e)
            Case "A_A_PercentRecoveryLimitHigh"
                ERR80(e)
            Case "A_A_PercentRecoveryLimitLow"
                ERR81(e)
            Case "A_A_PercentRecoveryLimitType"
                ERR82(e)
            Case "A_A_QuantitationLimit"
                ERR01(e, "A_A_QuantitationLimitUnits", "A_A_QuantitationLimit")
                ERR61(e)
            Case "A_A_QuantitationLimitType"
                ERR62(e)
            Case "A_A_QuantitationLimitUnits"
                ERR01(e, "A_A_QuantitationLimitUnits", "A_A_QuantitationLimit")
            Case "A_A_Result"
                ERR01(e, "A_A_ResultUnits", "A_A_Result")
                ' ResultType feeds both ERR95 and ERR96, so changing it re-checks Result and
                ' LabQualifiers together.
                ERR95(e, "A_A_Result", "A_A_ResultType")
            Case "A_A_ResultType"
                ERR95(e, "A_A_Result", "A_A_ResultType")
                ERR96(e, "A_A_LabQualifiers", "A_A_ResultType")
            Case "A_A_ResultUnits"
                ERR01(e, "A_A_ResultUnits", "A_A_Result")
            Case "A_A_StandardSource"
                ERR64(e)
        End Select
    End Sub

    ''' <summary>
    ''' Analyte groups share the sample, method and analysis checks but have no per-column rules of
    ''' their own.
    ''' </summary>
    Private Sub CheckAnalysisAnalyteGroups(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        CheckSamplePlusMethod(e, "A_")
        CheckAnalysis(e, "A_")
    End Sub

    ''' <summary>
    ''' An empty prefix is passed because this table's columns carry no prefix.
    ''' </summary>
    Private Sub CheckAnalysisGroupAnalytes(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        CheckSamplePlusMethod(e, String.Empty)
    End Sub

    ''' <summary>
    ''' Same unprefixed shared check as AnalysisGroupAnalytes.
    ''' </summary>
    Private Sub CheckAnalysisGroupAnalyteGroups(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        CheckSamplePlusMethod(e, String.Empty)
    End Sub

    Private Sub CheckContactInformation(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
    End Sub

    Private Sub CheckHeader(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        ' Either column of an ID/name pair triggers ERR92, so the pair is re-checked whichever
        ' side changes.
        Select Case e.Column.ColumnName
            Case "ClientID", "ClientName"
                ERR92(e, "ClientID", "ClientName")
            Case "LabID", "LabName"
                ERR92(e, "LabID", "LabName")
        End Select
    End Sub

    Private Sub CheckHandlingCharacteristics(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        ' Handling columns use the "H_" prefix. As with analytes, ClientMethodID or QCType re-runs
        ' ERR71 to ERR73, while each data column runs only its own rule.
        CheckSamplePlusMethod(e, "H_")
        Select Case e.Column.ColumnName
            Case "H_ClientMethodID", "QCType"
                ERR71(e)
                ERR72(e)
                ERR73(e)
            Case "H_HandledDate"
                ERR71(e)
            Case "H_HandlingBatch"
                ERR72(e)
            Case "H_HandlingType"
                ERR91(e)
            Case "H_InitialAmount"
                ERR01(e, "H_InitialAmountUnits", "H_InitialAmount")
                ERR73(e)
            Case "H_InitialAmountUnits"
                ERR01(e, "H_InitialAmountUnits", "H_InitialAmount")
            ' ERR91 is reached from both QCLinkage and H_HandlingType, so it is re-checked when
            ' either one changes.
            Case "QCLinkage"
                ERR91(e)
        End Select
    End Sub
End Class
