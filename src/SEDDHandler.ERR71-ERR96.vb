Imports EarthSoft.EDP

Partial Public Class SEDDHandler

    Inherits EddCustomHandler

    'For 8260 Analytes , H_HandledDate
    Private Sub ERR71(ByVal e As System.Data.DataColumnChangeEventArgs)
        ' Every path through this check ends in exactly one AddError or RemoveError on
        ' H_HandledDate. Re-running it after any edit therefore also withdraws an error raised by
        ' an earlier run.
        Dim row As DataRow = e.Row
        Dim ClientMethodID As String
        Dim sampleType As String

        ' There is nothing to require when H_HandledDate is already filled, or when the method or
        ' QC type is missing so the rule cannot be decided; the error is cleared in all three
        ' cases.
        If (Not row.IsNull("H_HandledDate") OrElse row.IsNull("H_ClientMethodID") OrElse row.IsNull("QCType")) Then
            RemoveError(e.Row, row.Table.Columns("H_HandledDate"), EddErrors.LogicalOrContextualError)
            Return
        End If

        ' Both cells are known to be non-null here, so ToString yields their text. The case
        ' changes let the list and the constant decide matches regardless of how the file spells
        ' them.
        sampleType = row("QCType").ToString.ToLower()
        ClientMethodID = row("H_ClientMethodID").ToString.ToUpper()

        ' The net rule is an error only when H_HandledDate is empty, H_ClientMethodID upper-cases
        ' to "8260B" and the lowered QCType is in _method8260b_SampleTypes. Any other method, or
        ' an unlisted QC type, clears it.
        If (ClientMethodID = METHOD_8260B) Then
            If (_method8260b_SampleTypes.Contains(sampleType)) Then

                AddError(e.Row, row.Table.Columns("H_HandledDate"), EddErrors.LogicalOrContextualError)
            Else

                RemoveError(e.Row, row.Table.Columns("H_HandledDate"), EddErrors.LogicalOrContextualError)
            End If
        Else

            RemoveError(e.Row, row.Table.Columns("H_HandledDate"), EddErrors.LogicalOrContextualError)
        End If


    End Sub

    'For 8260 Analytes , H_HandlingBatch
    Private Sub ERR72(ByVal e As System.Data.DataColumnChangeEventArgs)
        ' Applies the same rule as ERR71 to H_HandlingBatch, also keyed on H_ClientMethodID.
        Dim row As DataRow = e.Row
        Dim ClientMethodID As String
        Dim sampleType As String

        If (Not row.IsNull("H_HandlingBatch") OrElse row.IsNull("H_ClientMethodID") OrElse row.IsNull("QCType")) Then
            RemoveError(e.Row, row.Table.Columns("H_HandlingBatch"), EddErrors.LogicalOrContextualError)
            Return
        End If

        sampleType = row("QCType").ToString.ToLower()
        ClientMethodID = row("H_ClientMethodID").ToString.ToUpper()

        If (ClientMethodID = METHOD_8260B) Then
            If (_method8260b_SampleTypes.Contains(sampleType)) Then

                AddError(e.Row, row.Table.Columns("H_HandlingBatch"), EddErrors.LogicalOrContextualError)
            Else

                RemoveError(e.Row, row.Table.Columns("H_HandlingBatch"), EddErrors.LogicalOrContextualError)
            End If
        Else

            RemoveError(e.Row, row.Table.Columns("H_HandlingBatch"), EddErrors.LogicalOrContextualError)
        End If


    End Sub

    'For 8260 Analytes H_InitialAmount
    Private Sub ERR73(ByVal e As System.Data.DataColumnChangeEventArgs)
        ' Applies the same rule as ERR71 to H_InitialAmount, keyed on H_ClientMethodID.
        Dim row As DataRow = e.Row
        Dim ClientMethodID As String
        Dim sampleType As String

        If (Not row.IsNull("H_InitialAmount") OrElse row.IsNull("H_ClientMethodID") OrElse row.IsNull("QCType")) Then
            RemoveError(e.Row, row.Table.Columns("H_InitialAmount"), EddErrors.LogicalOrContextualError)
            Return
        End If

        sampleType = row("QCType").ToString.ToLower()
        ClientMethodID = row("H_ClientMethodID").ToString.ToUpper()

        If (ClientMethodID = METHOD_8260B) Then
            If (_method8260b_SampleTypes.Contains(sampleType)) Then

                AddError(e.Row, row.Table.Columns("H_InitialAmount"), EddErrors.LogicalOrContextualError)
            Else

                RemoveError(e.Row, row.Table.Columns("H_InitialAmount"), EddErrors.LogicalOrContextualError)
            End If
        Else

            RemoveError(e.Row, row.Table.Columns("H_InitialAmount"), EddErrors.LogicalOrContextualError)
        End If


    End Sub

    'For 8260 Analytes, RR_ReportingLimit
    Private Sub ERR74(ByVal e As System.Data.DataColumnChangeEventArgs)
        ' Applies the same rule to RR_ReportingLimit, but reads the method from the unprefixed
        ' ClientMethodID column rather than H_ClientMethodID. The row's table therefore needs a
        ' column of that exact name.
        Dim row As DataRow = e.Row
        Dim ClientMethodID As String
        Dim sampleType As String

        If (Not row.IsNull("RR_ReportingLimit") OrElse row.IsNull("ClientMethodID") OrElse row.IsNull("QCType")) Then
            RemoveError(e.Row, row.Table.Columns("RR_ReportingLimit"), EddErrors.LogicalOrContextualError)
            Return
        End If

        sampleType = row("QCType").ToString.ToLower()
        ClientMethodID = row("ClientMethodID").ToString.ToUpper()

        If (ClientMethodID = METHOD_8260B) Then
            If (_method8260b_SampleTypes.Contains(sampleType)) Then

                AddError(e.Row, row.Table.Columns("RR_ReportingLimit"), EddErrors.LogicalOrContextualError)
            Else

                RemoveError(e.Row, row.Table.Columns("RR_ReportingLimit"), EddErrors.LogicalOrContextualError)
            End If
        Else

            RemoveError(e.Row, row.Table.Columns("RR_ReportingLimit"), EddErrors.LogicalOrContextualError)
        End If


    End Sub

    'For 8260 Analytes ,RR_ReportingLimitType
    Private Sub ERR75(ByVal e As System.Data.DataColumnChangeEventArgs)
        ' Works as ERR74 does, for RR_ReportingLimitType, also reading the method from
        ' ClientMethodID.
        Dim row As DataRow = e.Row
        Dim ClientMethodID As String
        Dim sampleType As String

        If (Not row.IsNull("RR_ReportingLimitType") OrElse row.IsNull("ClientMethodID") OrElse row.IsNull("QCType")) Then
            RemoveError(e.Row, row.Table.Columns("RR_ReportingLimitType"), EddErrors.LogicalOrContextualError)
            Return
        End If

        sampleType = row("QCType").ToString.ToLower()
        ClientMethodID = row("ClientMethodID").ToString.ToUpper()

        If (ClientMethodID = METHOD_8260B) Then
            If (_method8260b_SampleTypes.Contains(sampleType)) Then

                AddError(e.Row, row.Table.Columns("RR_ReportingLimitType"), EddErrors.LogicalOrContextualError)
            Else

                RemoveError(e.Row, row.Table.Columns("RR_ReportingLimitType"), EddErrors.LogicalOrContextualError)
            End If
        Else

            RemoveError(e.Row, row.Table.Columns("RR_ReportingLimitType"), EddErrors.LogicalOrContextualError)
        End If


    End Sub

    'For 8260 Analytes , "RR_RetentionTime"
    Private Sub ERR76(ByVal e As System.Data.DataColumnChangeEventArgs)
        ' Works as ERR74 does, for RR_RetentionTime, with the method taken from ClientMethodID.
        Dim row As DataRow = e.Row
        Dim ClientMethodID As String
        Dim sampleType As String

        If (Not row.IsNull("RR_RetentionTime") OrElse row.IsNull("ClientMethodID") OrElse row.IsNull("QCType")) Then
            RemoveError(e.Row, row.Table.Columns("RR_RetentionTime"), EddErrors.LogicalOrContextualError)
            Return
        End If

        sampleType = row("QCType").ToString.ToLower()
        ClientMethodID = row("ClientMethodID").ToString.ToUpper()

        If (ClientMethodID = METHOD_8260B) Then
            If (_method8260b_SampleTypes.Contains(sampleType)) Then

                AddError(e.Row, row.Table.Columns("RR_RetentionTime"), EddErrors.LogicalOrContextualError)
            Else

                RemoveError(e.Row, row.Table.Columns("RR_RetentionTime"), EddErrors.LogicalOrContextualError)
            End If
        Else

            RemoveError(e.Row, row.Table.Columns("RR_RetentionTime"), EddErrors.LogicalOrContextualError)
        End If


    End Sub

    'For 8260 Analytes , A_AliquotAmount
    Private Sub ERR77(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal prefix As String)
        ' The method column name is built from prefix, so one check serves tables whose method
        ' column differs. Prefix "A_" reads "A_ClientMethodID", and an empty prefix reads
        ' "ClientMethodID"; the checked column stays A_AliquotAmount whatever the prefix.
        Dim row As DataRow = e.Row
        Dim ClientMethodID As String
        Dim sampleType As String

        If (Not row.IsNull("A_AliquotAmount") OrElse row.IsNull(prefix + "ClientMethodID") OrElse row.IsNull("QCType")) Then
            RemoveError(e.Row, row.Table.Columns("A_AliquotAmount"), EddErrors.LogicalOrContextualError)
            Return
        End If

        sampleType = row("QCType").ToString.ToLower()
        ClientMethodID = row(prefix + "ClientMethodID").ToString.ToUpper()

        If (ClientMethodID = METHOD_8260B) Then
            If (_method8260b_SampleTypes.Contains(sampleType)) Then

                AddError(e.Row, row.Table.Columns("A_AliquotAmount"), EddErrors.LogicalOrContextualError)
            Else

                RemoveError(e.Row, row.Table.Columns("A_AliquotAmount"), EddErrors.LogicalOrContextualError)
            End If
        Else

            RemoveError(e.Row, row.Table.Columns("A_AliquotAmount"), EddErrors.LogicalOrContextualError)
        End If


    End Sub

    'For 8260 Analytes A_PPC_InitialAmount
    Private Sub ERR78(ByVal e As System.Data.DataColumnChangeEventArgs)
        ' Applies the 8260B rule to A_PPC_InitialAmount, with the method taken from
        ' A_PPC_ClientMethodID rather than A_ClientMethodID.
        Dim row As DataRow = e.Row
        Dim ClientMethodID As String
        Dim sampleType As String

        If (Not row.IsNull("A_PPC_InitialAmount") OrElse row.IsNull("A_PPC_ClientMethodID") OrElse row.IsNull("QCType")) Then
            RemoveError(e.Row, row.Table.Columns("A_PPC_InitialAmount"), EddErrors.LogicalOrContextualError)
            Return
        End If

        sampleType = row("QCType").ToString.ToLower()
        ClientMethodID = row("A_PPC_ClientMethodID").ToString.ToUpper()

        If (ClientMethodID = METHOD_8260B) Then
            If (_method8260b_SampleTypes.Contains(sampleType)) Then

                AddError(e.Row, row.Table.Columns("A_PPC_InitialAmount"), EddErrors.LogicalOrContextualError)
            Else

                RemoveError(e.Row, row.Table.Columns("A_PPC_InitialAmount"), EddErrors.LogicalOrContextualError)
            End If
        Else

            RemoveError(e.Row, row.Table.Columns("A_PPC_InitialAmount"), EddErrors.LogicalOrContextualError)
        End If


    End Sub

    'For 8260 Analytes A_A_ExpectedResult
    Private Sub ERR79(ByVal e As System.Data.DataColumnChangeEventArgs)
        ' ERR79 through ERR82 apply the 8260B rule to the A_A_ expected-result and recovery-limit
        ' columns, all keyed on A_ClientMethodID.
        Dim row As DataRow = e.Row
        Dim ClientMethodID As String
        Dim sampleType As String

        If (Not row.IsNull("A_A_ExpectedResult") OrElse row.IsNull("A_ClientMethodID") OrElse row.IsNull("QCType")) Then
            RemoveError(e.Row, row.Table.Columns("A_A_ExpectedResult"), EddErrors.LogicalOrContextualError)
            Return
        End If

        sampleType = row("QCType").ToString.ToLower()
        ClientMethodID = row("A_ClientMethodID").ToString.ToUpper()

        If (ClientMethodID = METHOD_8260B) Then
            If (_method8260b_SampleTypes.Contains(sampleType)) Then

                AddError(e.Row, row.Table.Columns("A_A_ExpectedResult"), EddErrors.LogicalOrContextualError)
            Else

                RemoveError(e.Row, row.Table.Columns("A_A_ExpectedResult"), EddErrors.LogicalOrContextualError)
            End If
        Else

            RemoveError(e.Row, row.Table.Columns("A_A_ExpectedResult"), EddErrors.LogicalOrContextualError)
        End If


    End Sub

    'For 8260 Analytes A_A_PercentRecoveryLimitHigh
    Private Sub ERR80(ByVal e As System.Data.DataColumnChangeEventArgs)
        ' Applies the upper recovery limit rule, keyed the same way as ERR79.
        Dim row As DataRow = e.Row
        Dim ClientMethodID As String
        Dim sampleType As String

        If (Not row.IsNull("A_A_PercentRecoveryLimitHigh") OrElse row.IsNull("A_ClientMethodID") OrElse row.IsNull("QCType")) Then
            RemoveError(e.Row, row.Table.Columns("A_A_PercentRecoveryLimitHigh"), EddErrors.LogicalOrContextualError)
            Return
        End If

        sampleType = row("QCType").ToString.ToLower()
        ClientMethodID = row("A_ClientMethodID").ToString.ToUpper()

        If (ClientMethodID = METHOD_8260B) Then
            If (_method8260b_SampleTypes.Contains(sampleType)) Then

                AddError(e.Row, row.Table.Columns("A_A_PercentRecoveryLimitHigh"), EddErrors.LogicalOrContextualError)
            Else

                RemoveError(e.Row, row.Table.Columns("A_A_PercentRecoveryLimitHigh"), EddErrors.LogicalOrContextualError)
            End If
        Else

            RemoveError(e.Row, row.Table.Columns("A_A_PercentRecoveryLimitHigh"), EddErrors.LogicalOrContextualError)
        End If


    End Sub

    'For 8260 Analytes , A_A_PercentRecoveryLimitLow
    Private Sub ERR81(ByVal e As System.Data.DataColumnChangeEventArgs)
        ' Applies the lower recovery limit rule, keyed the same way as ERR79.
        Dim row As DataRow = e.Row
        Dim ClientMethodID As String
        Dim sampleType As String

        If (Not row.IsNull("A_A_PercentRecoveryLimitLow") OrElse row.IsNull("A_ClientMethodID") OrElse row.IsNull("QCType")) Then
            RemoveError(e.Row, row.Table.Columns("A_A_PercentRecoveryLimitLow"), EddErrors.LogicalOrContextualError)
            Return
        End If

        sampleType = row("QCType").ToString.ToLower()
        ClientMethodID = row("A_ClientMethodID").ToString.ToUpper()

        If (ClientMethodID = METHOD_8260B) Then
            If (_method8260b_SampleTypes.Contains(sampleType)) Then

                AddError(e.Row, row.Table.Columns("A_A_PercentRecoveryLimitLow"), EddErrors.LogicalOrContextualError)
            Else

                RemoveError(e.Row, row.Table.Columns("A_A_PercentRecoveryLimitLow"), EddErrors.LogicalOrContextualError)
            End If
        Else

            RemoveError(e.Row, row.Table.Columns("A_A_PercentRecoveryLimitLow"), EddErrors.LogicalOrContextualError)
        End If


    End Sub

    'For 8260 Analytes,  A_A_PercentRecoveryLimitType 
    Private Sub ERR82(ByVal e As System.Data.DataColumnChangeEventArgs)
        ' Applies the recovery limit type rule, keyed the same way as ERR79.
        Dim row As DataRow = e.Row
        Dim ClientMethodID As String
        Dim sampleType As String

        If (Not row.IsNull("A_A_PercentRecoveryLimitType") OrElse row.IsNull("A_ClientMethodID") OrElse row.IsNull("QCType")) Then
            RemoveError(e.Row, row.Table.Columns("A_A_PercentRecoveryLimitType"), EddErrors.LogicalOrContextualError)
            Return
        End If

        sampleType = row("QCType").ToString.ToLower()
        ClientMethodID = row("A_ClientMethodID").ToString.ToUpper()

        If (ClientMethodID = METHOD_8260B) Then
            If (_method8260b_SampleTypes.Contains(sampleType)) Then

                AddError(e.Row, row.Table.Columns("A_A_PercentRecoveryLimitType"), EddErrors.LogicalOrContextualError)
            Else

                RemoveError(e.Row, row.Table.Columns("A_A_PercentRecoveryLimitType"), EddErrors.LogicalOrContextualError)
            End If
        Else

            RemoveError(e.Row, row.Table.Columns("A_A_PercentRecoveryLimitType"), EddErrors.LogicalOrContextualError)
        End If


    End Sub

    ''' <summary>
    ''' Requires MatrixMedium for ISM01.2 rows whose lowered QCType is in _methodIsm012_SampleTypes,
    ''' with the method read from prefix + "ClientMethodID". A filled MatrixMedium, a missing method
    ''' or QC type, or any other method clears the error. PopulateMatrixMedium writes DBNull here
    ''' when MatrixID has no match in mediumMatrix, which is the state this rule flags.
    ''' </summary>
    Private Sub ERR83(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal prefix As String)
        Dim row As DataRow = e.Row
        Dim ClientMethodID As String
        Dim sampleType As String

        If (Not row.IsNull("MatrixMedium") OrElse row.IsNull(prefix + "ClientMethodID") OrElse row.IsNull("QCType")) Then
            RemoveError(e.Row, row.Table.Columns("MatrixMedium"), EddErrors.LogicalOrContextualError)
            Return
        End If

        sampleType = row("QCType").ToString.ToLower()
        ClientMethodID = row(prefix + "ClientMethodID").ToString.ToUpper()

        ' Only the ISM01.2 method is checked here; an 8260B row never gets this error.
        If (ClientMethodID = METHOD_ISM012) Then
            If (_methodIsm012_SampleTypes.Contains(sampleType)) Then

                AddError(e.Row, row.Table.Columns("MatrixMedium"), EddErrors.LogicalOrContextualError)
            Else
                'Remove any Errors assigned above
                RemoveError(e.Row, row.Table.Columns("MatrixMedium"), EddErrors.LogicalOrContextualError)
            End If
        Else
            'Remove any Errors assigned above
            RemoveError(e.Row, row.Table.Columns("MatrixMedium"), EddErrors.LogicalOrContextualError)
        End If


    End Sub
    'For ALL Analytes , 
    Private Sub ERR84(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal prefix As String)
        ' Unlike the neighbouring checks, this one tests a column's content rather than its
        ' presence. For ISM01.2 rows with a listed QC type, MethodID must itself read ISM01.2
        ' after upper-casing.
        Dim row As DataRow = e.Row
        Dim ClientMethodID As String
        Dim MethodId As String
        Dim sampleType As String

        ' Only the method and QC type gate this check, so a null MethodID still reaches the
        ' comparison below.
        If (row.IsNull(prefix + "ClientMethodID") OrElse row.IsNull("QCType")) Then
            RemoveError(e.Row, row.Table.Columns(prefix + "MethodID"), CType(5, EddErrors))
            Return
        End If

        sampleType = row("QCType").ToString.ToLower()
        ClientMethodID = row(prefix + "ClientMethodID").ToString.ToUpper()

        If (ClientMethodID = METHOD_ISM012) Then
            ' A null MethodID becomes an empty string through ToString, which differs from the
            ' constant, so a listed ISM01.2 row with no MethodID is flagged too. A MethodID of
            ' "ism01.2" upper-cases to "ISM01.2" and passes.
            MethodId = row(prefix + "MethodID").ToString.ToUpper()
            If ((MethodId <> METHOD_ISM012) AndAlso _methodIsm012_SampleTypes.Contains(sampleType)) Then

                AddError(e.Row, row.Table.Columns(prefix + "MethodID"), CType(5, EddErrors))
            Else

                RemoveError(e.Row, row.Table.Columns(prefix + "MethodID"), CType(5, EddErrors))
            End If
        Else

            RemoveError(e.Row, row.Table.Columns(prefix + "MethodID"), CType(5, EddErrors))
        End If


    End Sub
  
    'For ALL Analytes
    Private Sub ERR86(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal prefix As String)
        ' Requires prefix + "MethodVersion" for ISM01.2 rows with a listed QC type. Both the
        ' checked column and the method column take the prefix: "A_" gives A_MethodVersion and
        ' A_ClientMethodID.
        Dim row As DataRow = e.Row
        Dim ClientMethodID As String
        Dim sampleType As String

        If (Not row.IsNull(prefix + "MethodVersion") OrElse row.IsNull(prefix + "ClientMethodID") OrElse row.IsNull("QCType")) Then
            RemoveError(e.Row, row.Table.Columns(prefix + "MethodVersion"), EddErrors.LogicalOrContextualError)
            Return
        End If

        sampleType = row("QCType").ToString.ToLower()
        ClientMethodID = row(prefix + "ClientMethodID").ToString.ToUpper()

        If (ClientMethodID = METHOD_ISM012) Then
            If (_methodIsm012_SampleTypes.Contains(sampleType)) Then

                AddError(e.Row, row.Table.Columns(prefix + "MethodVersion"), EddErrors.LogicalOrContextualError)
            Else

                RemoveError(e.Row, row.Table.Columns(prefix + "MethodVersion"), EddErrors.LogicalOrContextualError)
            End If
        Else

            RemoveError(e.Row, row.Table.Columns(prefix + "MethodVersion"), EddErrors.LogicalOrContextualError)
        End If


    End Sub
   
    'For ALL Analytes
    Private Sub ERR87(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal AnalyteName As String, ByVal ClientMethodID As String)
        ' Both arguments are column names supplied by the caller. AnalyteName is the column that
        ' must be filled, and ClientMethodID names the column holding the method, whose value the
        ' local UnitID then carries.
        Dim row As DataRow = e.Row
        Dim UnitID As String
        Dim sampleType As String

        If (Not row.IsNull(AnalyteName) OrElse row.IsNull(ClientMethodID) OrElse row.IsNull("QCType")) Then
            RemoveError(e.Row, row.Table.Columns(AnalyteName), EddErrors.LogicalOrContextualError)
            Return
        End If
        sampleType = row("QCType").ToString.ToLower()
        UnitID = row(ClientMethodID).ToString.ToUpper()

        ' ISM01.2 and 8260B each use their own QC type list. For ISM01.2, a QC type of
        ' "non-client_sample" is exempt even if that value is in the list, so the exemption wins
        ' over list membership. Any other method clears the error.
        If (UnitID = METHOD_ISM012) Then

            If (_methodIsm012_SampleTypes.Contains(sampleType) AndAlso sampleType <> "non-client_sample") Then

                AddError(e.Row, row.Table.Columns(AnalyteName), EddErrors.LogicalOrContextualError)
            Else

                'Remove any Errors assigned above
                RemoveError(e.Row, row.Table.Columns(AnalyteName), EddErrors.LogicalOrContextualError)
            End If
        ElseIf (UnitID = METHOD_8260B) Then
            If (_method8260b_SampleTypes.Contains(sampleType)) Then

                AddError(e.Row, row.Table.Columns(AnalyteName), EddErrors.LogicalOrContextualError)
            Else

                'Remove any Errors assigned above
                RemoveError(e.Row, row.Table.Columns(AnalyteName), EddErrors.LogicalOrContextualError)
            End If
        Else
            RemoveError(e.Row, row.Table.Columns(AnalyteName), EddErrors.LogicalOrContextualError)
        End If


    End Sub

    'For ALL Analytes context
    Private Sub ERR88(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal AnalyteNameContext As String, ByVal ClientMethodID As String)
        ' Has the same shape as ERR87's ISM01.2 branch, for the context column named by
        ' AnalyteNameContext. There is no 8260B branch, so 8260B rows always clear this error.
        Dim row As DataRow = e.Row
        Dim UnitID As String
        Dim sampleType As String

        If (Not row.IsNull(AnalyteNameContext) OrElse row.IsNull(ClientMethodID) OrElse row.IsNull("QCType")) Then
            RemoveError(e.Row, row.Table.Columns(AnalyteNameContext), CType(16, EddErrors))
            Return
        End If
        sampleType = row("QCType").ToString.ToLower()
        UnitID = row(ClientMethodID).ToString.ToUpper()

        If (UnitID = METHOD_ISM012) Then

            If (row(AnalyteNameContext).ToString.ToUpper() <> "CAS" AndAlso _methodIsm012_SampleTypes.Contains(sampleType) AndAlso sampleType <> "non-client_sample") Then

                AddError(e.Row, row.Table.Columns(AnalyteNameContext), CType(16, EddErrors))
            Else

                'Remove any Errors assigned above
                RemoveError(e.Row, row.Table.Columns(AnalyteNameContext), CType(16, EddErrors))
            End If
        Else

            'Remove any Errors assigned above
            RemoveError(e.Row, row.Table.Columns(AnalyteNameContext), CType(16, EddErrors))
        End If


    End Sub

    'For Lab Sample Data
    Private Sub ERR89(ByVal e As System.Data.DataColumnChangeEventArgs)
        ' CustodyID becomes required once ShippingBatch holds a value. An empty ShippingBatch or a
        ' filled CustodyID clears the error.
        Dim row As DataRow = e.Row

        If (Not row.IsNull("ShippingBatch") AndAlso row.IsNull("CustodyID")) Then
            AddError(e.Row, row.Table.Columns("CustodyID"), CType(20, EddErrors))
        Else
            RemoveError(e.Row, row.Table.Columns("CustodyID"), CType(20, EddErrors))
        End If

    End Sub

    'For Lab Analytes
    Private Sub ERR90(ByVal e As System.Data.DataColumnChangeEventArgs)
        ' A_OriginalLabAnalysisID is required when the lowered A_AnalysisType starts with
        ' "dilution-" or "reinjection-". So "Dilution-1" qualifies, while "dilution" without the
        ' hyphen does not. A null A_AnalysisType reads as an empty string and never qualifies.
        Dim row As DataRow = e.Row

        If (row.IsNull("A_OriginalLabAnalysisID") AndAlso (row("A_AnalysisType").ToString.ToLower().StartsWith("dilution-") OrElse row("A_AnalysisType").ToString.ToLower().StartsWith("reinjection-"))) Then
            AddError(e.Row, row.Table.Columns("A_OriginalLabAnalysisID"), CType(21, EddErrors))
        Else
            RemoveError(e.Row, row.Table.Columns("A_OriginalLabAnalysisID"), CType(21, EddErrors))
        End If

    End Sub

    'For 8260 Batch SampleType
    Private Sub ERR91(ByVal e As System.Data.DataColumnChangeEventArgs)
        ' H_HandlingType is required when QCLinkage is "handlingbatch" in any casing. A null
        ' QCLinkage reads as empty and clears the error.
        Dim row As DataRow = e.Row

        If (row.IsNull("H_HandlingType") AndAlso row("QCLinkage").ToString.ToLower() = "handlingbatch") Then
            AddError(e.Row, row.Table.Columns("H_HandlingType"), EddErrors.LogicalOrContextualError)

        Else
            RemoveError(e.Row, row.Table.Columns("H_HandlingType"), EddErrors.LogicalOrContextualError)
        End If

    End Sub


    'ID and name are required together
    Private Sub ERR92(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal idCol As String, ByVal nameCol As String)
        ' Checks a pair of caller-named columns that must be both filled or both empty. The error
        ' goes on whichever one is empty, and the other is cleared in the same pass so a flag left
        ' from an earlier edit cannot linger on the filled column. For example, an empty id with a
        ' filled name flags idCol only; filling the id then clears both.
        Dim row As DataRow = e.Row
        Dim Err1 As Boolean

        Err1 = (row.IsNull(idCol) AndAlso (Not row.IsNull(nameCol)))

        If (Err1) Then
            AddError(e.Row, row.Table.Columns(idCol), CType(23, EddErrors))
            RemoveError(e.Row, row.Table.Columns(nameCol), CType(23, EddErrors))
            Return
        End If

        ' This point is reached only when the first case did not hold. This test therefore catches
        ' the opposite case, an id filled with the name empty, and anything else means the pair is
        ' consistent.
        Err1 = ((Not row.IsNull(idCol)) AndAlso row.IsNull(nameCol))

        If (Err1) Then
            AddError(e.Row, row.Table.Columns(nameCol), CType(23, EddErrors))
            RemoveError(e.Row, row.Table.Columns(idCol), CType(23, EddErrors))
        Else
            RemoveError(e.Row, row.Table.Columns(idCol), CType(23, EddErrors))
            RemoveError(e.Row, row.Table.Columns(nameCol), CType(23, EddErrors))
        End If

    End Sub

    'For Lab Sample Id: 
    Private Sub ERR93(ByVal e As System.Data.DataColumnChangeEventArgs)
        ' OriginalClientSampleID and OriginalLabSampleID exclude each other. When both hold values
        ' both carry the error, and emptying either one clears both.
        Dim row As DataRow = e.Row

        If (Not row.IsNull("OriginalClientSampleID") AndAlso (Not row.IsNull("OriginalLabSampleID"))) Then
            AddError(e.Row, row.Table.Columns("OriginalClientSampleID"), CType(24, EddErrors))
            AddError(e.Row, row.Table.Columns("OriginalLabSampleID"), CType(24, EddErrors))
        Else

            RemoveError(e.Row, row.Table.Columns("OriginalClientSampleID"), CType(24, EddErrors))
            RemoveError(e.Row, row.Table.Columns("OriginalLabSampleID"), CType(24, EddErrors))

        End If

    End Sub
    ''' <summary>
    ''' Treats whichever column raised the event as a reference to a ClientSampleID, searching first
    ''' among rows of its own table, then in SamplePlusCharacteristics. An empty cell is not
    ''' checked. Both tables need a ClientSampleID column for the filter expressions to evaluate.
    ''' </summary>
    Private Sub ERR94(ByVal e As DataColumnChangeEventArgs)
        Dim dr As DataRow = e.Row
        If Not dr.IsNull(e.Column.ColumnName) Then
            ' Single quotes are doubled so the value can sit inside the quoted filter literal; a
            ' value such as A'1 becomes 'A''1'.
            Dim rows() As DataRow = e.Row.Table.Select(String.Format("ClientSampleID='{0}'", dr(e.Column.ColumnName).ToString().Replace("'", "''")))
            If rows.Length > 0 Then
                Me.RemoveError(e.Row, e.Column, EddErrors.ForeignKeyError)
            Else
                ' When the row already belongs to SamplePlusCharacteristics, the first search
                ' covered that table, so a miss there is final.
                If dr.Table.TableName <> SamplePlusCharacteristics.TableName Then
                    rows = SamplePlusCharacteristics.Select(String.Format("ClientSampleID='{0}'", dr(e.Column.ColumnName).ToString().Replace("'", "''")))
                    If rows.Length > 0 Then
                        Me.RemoveError(e.Row, e.Column, EddErrors.ForeignKeyError)
                    Else
                        Me.AddError(e.Row, e.Column, EddErrors.ForeignKeyError)
                    End If
                Else
                    Me.AddError(e.Row, e.Column, EddErrors.ForeignKeyError)
                End If
            End If
        Else
            Me.RemoveError(e.Row, e.Column, EddErrors.ForeignKeyError)
        End If
    End Sub

    ''' <summary>
    ''' The caller-named result column is required only when the resultType column reads exactly
    ''' "=", compared without case change or trimming. Any other type, including a null one read as
    ''' empty, clears the error.
    ''' </summary>
    Private Sub ERR95(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal result As String, ByVal resultType As String)
        Dim row As DataRow = e.Row

        If (row.IsNull(result) AndAlso row(resultType).ToString = "=") Then
            AddError(e.Row, row.Table.Columns(result), CType(25, EddErrors))
        Else
            RemoveError(e.Row, row.Table.Columns(result), CType(25, EddErrors))
        End If

    End Sub

    ''' <summary>
    ''' The caller-named qualifiers column is required when the resultType column lowers to
    ''' "not_detected", so "Not_Detected" counts too.
    ''' </summary>
    Private Sub ERR96(ByVal e As DataColumnChangeEventArgs, ByVal qualifiers As String, ByVal resultType As String)
        Dim row As DataRow = e.Row

        If (row.IsNull(qualifiers) AndAlso row(resultType).ToString.ToLower = "not_detected") Then
            AddError(e.Row, row.Table.Columns(qualifiers), CType(26, EddErrors))
        Else
            RemoveError(e.Row, row.Table.Columns(qualifiers), CType(26, EddErrors))
        End If

    End Sub

    ''' <summary>
    ''' A row counts as a comment when its first column starts with any indicator in
    ''' Efd.CommentIndicator; the first match returns True. A null first column, or an indicator
    ''' collection with no entries, gives False.
    ''' </summary>
    Private Function IsCommentRow(ByVal row As DataRow) As Boolean
        For Each commentIndicator As String In Me.Efd.CommentIndicator
            If Not row.IsNull(0) AndAlso row(0).ToString().StartsWith(commentIndicator) Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Derives MatrixMedium from MatrixID through mediumMatrix: the first row whose matrix equals
    ''' the ID supplies the medium, and no match writes DBNull. The InvalidValue error on
    ''' MatrixMedium is cleared first on every call. When MatrixID is null, MatrixMedium keeps
    ''' whatever it held.
    ''' </summary>
    Private Sub PopulateMatrixMedium(ByVal e As DataColumnChangeEventArgs)
        Dim row As DataRow = e.Row
        Me.RemoveError(e.Row, row.Table.Columns("MatrixMedium"), EddErrors.InvalidValue)
        If Not row.IsNull("MatrixID") Then
            ' Quotes are doubled as in ERR94, keeping the filter literal intact for IDs that
            ' contain an apostrophe.
            Dim rows() As DataRow = mediumMatrix.Select(String.Format("matrix='{0}'", row("MatrixID").ToString().Replace("'", "''")))
            If rows.Length > 0 Then
                ' If mediumMatrix lists the same matrix more than once, only the first match's
                ' medium is used.
                row("MatrixMedium") = rows(0).Item("medium")
            Else
                row("MatrixMedium") = DBNull.Value
            End If
        End If
    End Sub

End Class
