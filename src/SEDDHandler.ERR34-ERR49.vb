Option Strict On
Option Explicit On

Imports System.Collections.Generic
Imports EarthSoft.EDP
Imports System.Data
Imports EarthSoft.Common.ExtensionMethods

Partial Public Class SEDDHandler
    Inherits EddCustomHandler

#Region "Private Member Variables"

#End Region

    ''' <summary>
    ''' Checks RR_DetectionLimitType on the row whose column change raised e. It manages two error
    ''' kinds on that column, RequiredValueMissing and code 8. Every branch removes whichever one it
    ''' does not raise, so a row edited from one method or QC type to another keeps no stale flag.
    ''' Unlike most checks here it runs even when the column holds a value, because under ISM01.2
    ''' the value itself is tested.
    ''' </summary>
    Private Sub ERR34(ByVal e As DataColumnChangeEventArgs)
        Dim row As DataRow = e.Row
        ' Without both a method and a QC type no rule applies, so the final Else clears both
        ' flags.
        If (Not row.IsNull("ClientMethodID")) AndAlso (Not row.IsNull("QCType")) Then
            ' The QC type is lowercased and the method uppercased so that matching ignores case;
            ' e.g. "Field_Sample" becomes "field_sample".
            Dim QCTP As String = row.Item("QCType").ToString().ToLower()
            Dim MethodID As String = row.Item("ClientMethodID").ToString().ToUpper()
            If (MethodID = METHOD_ISM012) Then
                ' Under ISM01.2 the value is checked rather than its presence, so any
                ' RequiredValueMissing left from an 8260B check is cleared first.
                RemoveError(e.Row, row.Table.Columns("RR_DetectionLimitType"), EddErrors.RequiredValueMissing)
                ' A null value reads as an empty string here, which differs from "mdl_sa". So a
                ' missing value under ISM01.2 raises code 8 rather than RequiredValueMissing.
                ' Example: a listed QC type with "MDL_SA" lowercases to "mdl_sa" and passes, while
                ' "MDL" is flagged.
                If (_methodIsm012_SampleTypes.Contains(QCTP) AndAlso QCTP <> "non-client_sample" AndAlso row.Item("RR_DetectionLimitType").ToString().ToLower <> "mdl_sa") Then
                    AddError(e.Row, row.Table.Columns("RR_DetectionLimitType"), CType(8, EddErrors))
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_DetectionLimitType"), CType(8, EddErrors))
                End If
            ElseIf (MethodID = METHOD_8260B) Then
                ' Under 8260B only presence matters, so any code 8 left from an earlier ISM01.2
                ' check is cleared.
                RemoveError(e.Row, row.Table.Columns("RR_DetectionLimitType"), CType(8, EddErrors))
                ' Only null counts as missing, so any non-null value passes under 8260B, including
                ' one other than "mdl_sa".
                If (row.IsNull("RR_DetectionLimitType")) AndAlso (_method8260b_SampleTypes.Contains(QCTP)) Then
                    AddError(e.Row, row.Table.Columns("RR_DetectionLimitType"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_DetectionLimitType"), EddErrors.RequiredValueMissing)
                End If
            Else
                ' Other methods put no rule on this column, so both flags are removed.
                RemoveError(e.Row, row.Table.Columns("RR_DetectionLimitType"), EddErrors.RequiredValueMissing)
                RemoveError(e.Row, row.Table.Columns("RR_DetectionLimitType"), CType(8, EddErrors))
            End If
        Else
            RemoveError(e.Row, row.Table.Columns("RR_DetectionLimitType"), EddErrors.RequiredValueMissing)
            RemoveError(e.Row, row.Table.Columns("RR_DetectionLimitType"), CType(8, EddErrors))
        End If
    End Sub

    ''' <summary>
    ''' Flags RR_ExpectedResult as missing for spike and control samples, with a different list of
    ''' QC types for each method. Only one error kind is involved, and every path that does not add
    ''' it removes it.
    ''' </summary>
    Private Sub ERR35(ByVal e As DataColumnChangeEventArgs)
        Dim row As DataRow = e.Row
        ' The null check is part of the outer condition, so once a value is present the flag is
        ' removed whatever the method or QC type.
        If (row.IsNull("RR_ExpectedResult")) AndAlso (Not row.IsNull("ClientMethodID")) AndAlso (Not row.IsNull("QCType")) Then
            Dim QCTP As String = row.Item("QCType").ToString().ToLower()
            Dim MethodID As String = row.Item("ClientMethodID").ToString().ToUpper()
            If (MethodID = METHOD_ISM012) Then
                ' Under ISM01.2 the duplicates of spikes and control samples need no expected
                ' result, but post_digestion_spike does.
                If (QCTP = "matrix_spike") OrElse (QCTP = "laboratory_control_sample") OrElse (QCTP = "post_digestion_spike") Then
                    AddError(e.Row, row.Table.Columns("RR_ExpectedResult"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_ExpectedResult"), EddErrors.RequiredValueMissing)
                End If
            ElseIf (MethodID = METHOD_8260B) Then
                ' Under 8260B the duplicate forms are required too, and post_digestion_spike is
                ' not. For example, QCType "Matrix_Spike_Duplicate" with method "8260B" and no
                ' expected result is flagged.
                If (QCTP = "matrix_spike") OrElse (QCTP = "matrix_spike_duplicate") OrElse (QCTP = "laboratory_control_sample") OrElse (QCTP = "laboratory_control_sample_duplicate") Then
                    AddError(e.Row, row.Table.Columns("RR_ExpectedResult"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_ExpectedResult"), EddErrors.RequiredValueMissing)
                End If
            Else
                RemoveError(e.Row, row.Table.Columns("RR_ExpectedResult"), EddErrors.RequiredValueMissing)
            End If
        Else
            RemoveError(e.Row, row.Table.Columns("RR_ExpectedResult"), EddErrors.RequiredValueMissing)
        End If
    End Sub

    ''' <summary>
    ''' Requires RR_LabResultStatus only under ISM01.2. Rows with 8260B or any other method reach
    ''' the Else branch and have the flag removed.
    ''' </summary>
    Private Sub ERR37(ByVal e As DataColumnChangeEventArgs)
        Dim row As DataRow = e.Row
        If (row.IsNull("RR_LabResultStatus")) AndAlso (Not row.IsNull("ClientMethodID")) AndAlso (Not row.IsNull("QCType")) Then
            Dim QCTP As String = row.Item("QCType").ToString().ToLower()
            Dim MethodID As String = row.Item("ClientMethodID").ToString().ToUpper()
            If (MethodID = METHOD_ISM012) Then
                ' field_sample, matrix_spike and duplicate are the QC types that need a status;
                ' any other QC type clears the flag.
                If (QCTP = "field_sample") OrElse (QCTP = "matrix_spike") OrElse (QCTP = "duplicate") Then
                    AddError(e.Row, row.Table.Columns("RR_LabResultStatus"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_LabResultStatus"), EddErrors.RequiredValueMissing)
                End If
            Else
                RemoveError(e.Row, row.Table.Columns("RR_LabResultStatus"), EddErrors.RequiredValueMissing)
            End If
        Else
            RemoveError(e.Row, row.Table.Columns("RR_LabResultStatus"), EddErrors.RequiredValueMissing)
        End If
    End Sub

    ''' <summary>
    ''' Requires RR_PercentDifference only on ISM01.2 serial_dilution rows. Every other combination,
    ''' or a non-null value, clears the flag.
    ''' </summary>
    Private Sub ERR38(ByVal e As DataColumnChangeEventArgs)
        Dim row As DataRow = e.Row
        If (row.IsNull("RR_PercentDifference")) AndAlso (Not row.IsNull("ClientMethodID")) AndAlso (Not row.IsNull("QCType")) Then
            Dim QCTP As String = row.Item("QCType").ToString().ToLower()
            Dim MethodID As String = row.Item("ClientMethodID").ToString().ToUpper()
            If (MethodID = METHOD_ISM012) Then
                If (QCTP = "serial_dilution") Then
                    AddError(e.Row, row.Table.Columns("RR_PercentDifference"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_PercentDifference"), EddErrors.RequiredValueMissing)
                End If
            Else
                RemoveError(e.Row, row.Table.Columns("RR_PercentDifference"), EddErrors.RequiredValueMissing)
            End If
        Else
            RemoveError(e.Row, row.Table.Columns("RR_PercentDifference"), EddErrors.RequiredValueMissing)
        End If
    End Sub

    ''' <summary>
    ''' Applies the ERR38 rule to RR_PercentDifferenceLimitHigh: only an ISM01.2 serial_dilution row
    ''' with a null value is flagged.
    ''' </summary>
    Private Sub ERR39(ByVal e As DataColumnChangeEventArgs)
        Dim row As DataRow = e.Row
        If (row.IsNull("RR_PercentDifferenceLimitHigh")) AndAlso (Not row.IsNull("ClientMethodID")) AndAlso (Not row.IsNull("QCType")) Then
            Dim QCTP As String = row.Item("QCType").ToString().ToLower()
            Dim MethodID As String = row.Item("ClientMethodID").ToString().ToUpper()
            If (MethodID = METHOD_ISM012) Then
                If (QCTP = "serial_dilution") Then
                    AddError(e.Row, row.Table.Columns("RR_PercentDifferenceLimitHigh"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_PercentDifferenceLimitHigh"), EddErrors.RequiredValueMissing)
                End If
            Else
                RemoveError(e.Row, row.Table.Columns("RR_PercentDifferenceLimitHigh"), EddErrors.RequiredValueMissing)
            End If
        Else
            RemoveError(e.Row, row.Table.Columns("RR_PercentDifferenceLimitHigh"), EddErrors.RequiredValueMissing)
        End If
    End Sub

    ''' <summary>
    ''' Checks the value of RR_PercentDifferenceLimitType, reporting code 9, rather than its
    ''' presence, so it runs whether or not the column is null.
    ''' </summary>
    Private Sub ERR40(ByVal e As DataColumnChangeEventArgs)
        Dim row As DataRow = e.Row
        If (Not row.IsNull("ClientMethodID")) AndAlso (Not row.IsNull("QCType")) Then
            Dim QCTP As String = row.Item("QCType").ToString().ToLower()
            Dim MethodID As String = row.Item("ClientMethodID").ToString().ToUpper()
            If (MethodID = METHOD_ISM012) Then
                ' A null reads as an empty string and fails the comparison, so an ISM01.2
                ' serial_dilution row with no limit type is flagged too. "Method" passes because
                ' it is lowercased before the comparison.
                If (QCTP = "serial_dilution") AndAlso (row.Item("RR_PercentDifferenceLimitType").ToString().ToLower() <> "method") Then
                    AddError(e.Row, row.Table.Columns("RR_PercentDifferenceLimitType"), CType(9, EddErrors))
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_PercentDifferenceLimitType"), CType(9, EddErrors))
                End If
            Else
                RemoveError(e.Row, row.Table.Columns("RR_PercentDifferenceLimitType"), CType(9, EddErrors))
            End If
        Else
            RemoveError(e.Row, row.Table.Columns("RR_PercentDifferenceLimitType"), CType(9, EddErrors))
        End If
    End Sub

    ''' <summary>
    ''' Requires RR_PercentRecovery for the same QC types per method as ERR35. Under ISM01.2 these
    ''' are spikes, control samples and post_digestion_spike; under 8260B they are spikes, control
    ''' samples and their duplicates.
    ''' </summary>
    Private Sub ERR41(ByVal e As DataColumnChangeEventArgs)
        Dim row As DataRow = e.Row
        If (row.IsNull("RR_PercentRecovery")) AndAlso (Not row.IsNull("ClientMethodID")) AndAlso (Not row.IsNull("QCType")) Then
            Dim QCTP As String = row.Item("QCType").ToString().ToLower()
            Dim MethodID As String = row.Item("ClientMethodID").ToString().ToUpper()
            If (MethodID = METHOD_ISM012) Then
                ' Example: method "ISM01.2" with QCType "Post_Digestion_Spike" and a null
                ' RR_PercentRecovery gives "post_digestion_spike" and raises RequiredValueMissing.
                ' Filling in the value later takes the outer Else and removes the flag.
                If (QCTP = "matrix_spike") OrElse (QCTP = "laboratory_control_sample") OrElse (QCTP = "post_digestion_spike") Then
                    AddError(e.Row, row.Table.Columns("RR_PercentRecovery"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_PercentRecovery"), EddErrors.RequiredValueMissing)
                End If
            ElseIf (MethodID = METHOD_8260B) Then
                If (QCTP = "matrix_spike") OrElse (QCTP = "matrix_spike_duplicate") OrElse (QCTP = "laboratory_control_sample") OrElse (QCTP = "laboratory_control_sample_duplicate") Then
                    AddError(e.Row, row.Table.Columns("RR_PercentRecovery"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_PercentRecovery"), EddErrors.RequiredValueMissing)
                End If
            Else
                RemoveError(e.Row, row.Table.Columns("RR_PercentRecovery"), EddErrors.RequiredValueMissing)
            End If
        Else
            RemoveError(e.Row, row.Table.Columns("RR_PercentRecovery"), EddErrors.RequiredValueMissing)
        End If
    End Sub

    ''' <summary>
    ''' Requires the upper recovery limit. Unlike ERR41, it leaves out post_digestion_spike under
    ''' ISM01.2, so such rows pass with a null limit.
    ''' </summary>
    Private Sub ERR42(ByVal e As DataColumnChangeEventArgs)
        Dim row As DataRow = e.Row
        If (row.IsNull("RR_PercentRecoveryLimitHigh")) AndAlso (Not row.IsNull("ClientMethodID")) AndAlso (Not row.IsNull("QCType")) Then
            Dim QCTP As String = row.Item("QCType").ToString().ToLower()
            Dim MethodID As String = row.Item("ClientMethodID").ToString().ToUpper()
            If (MethodID = METHOD_ISM012) Then
                ' Only matrix_spike and laboratory_control_sample are checked here; their
                ' duplicates are exempt under ISM01.2.
                If (QCTP = "matrix_spike") OrElse (QCTP = "laboratory_control_sample") Then
                    AddError(e.Row, row.Table.Columns("RR_PercentRecoveryLimitHigh"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_PercentRecoveryLimitHigh"), EddErrors.RequiredValueMissing)
                End If
            ElseIf (MethodID = METHOD_8260B) Then
                If (QCTP = "matrix_spike") OrElse (QCTP = "matrix_spike_duplicate") OrElse (QCTP = "laboratory_control_sample") OrElse (QCTP = "laboratory_control_sample_duplicate") Then
                    AddError(e.Row, row.Table.Columns("RR_PercentRecoveryLimitHigh"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_PercentRecoveryLimitHigh"), EddErrors.RequiredValueMissing)
                End If
            Else
                RemoveError(e.Row, row.Table.Columns("RR_PercentRecoveryLimitHigh"), EddErrors.RequiredValueMissing)
            End If
        Else
            RemoveError(e.Row, row.Table.Columns("RR_PercentRecoveryLimitHigh"), EddErrors.RequiredValueMissing)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors ERR42 for the lower recovery limit, so under either method a row that needs a high
    ''' limit also needs a low one.
    ''' </summary>
    Private Sub ERR43(ByVal e As DataColumnChangeEventArgs)
        Dim row As DataRow = e.Row
        If (row.IsNull("RR_PercentRecoveryLimitLow")) AndAlso (Not row.IsNull("ClientMethodID")) AndAlso (Not row.IsNull("QCType")) Then
            Dim QCTP As String = row.Item("QCType").ToString().ToLower()
            Dim MethodID As String = row.Item("ClientMethodID").ToString().ToUpper()
            If (MethodID = METHOD_ISM012) Then
                If (QCTP = "matrix_spike") OrElse (QCTP = "laboratory_control_sample") Then
                    AddError(e.Row, row.Table.Columns("RR_PercentRecoveryLimitLow"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_PercentRecoveryLimitLow"), EddErrors.RequiredValueMissing)
                End If
            ElseIf (MethodID = METHOD_8260B) Then
                If (QCTP = "matrix_spike") OrElse (QCTP = "matrix_spike_duplicate") OrElse (QCTP = "laboratory_control_sample") OrElse (QCTP = "laboratory_control_sample_duplicate") Then
                    AddError(e.Row, row.Table.Columns("RR_PercentRecoveryLimitLow"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_PercentRecoveryLimitLow"), EddErrors.RequiredValueMissing)
                End If
            Else
                RemoveError(e.Row, row.Table.Columns("RR_PercentRecoveryLimitLow"), EddErrors.RequiredValueMissing)
            End If
        Else
            RemoveError(e.Row, row.Table.Columns("RR_PercentRecoveryLimitLow"), EddErrors.RequiredValueMissing)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors ERR42 and ERR43 for RR_PercentRecoveryLimitType, checking only that a value is
    ''' present, not which value.
    ''' </summary>
    Private Sub ERR44(ByVal e As DataColumnChangeEventArgs)
        Dim row As DataRow = e.Row
        If (row.IsNull("RR_PercentRecoveryLimitType")) AndAlso (Not row.IsNull("ClientMethodID")) AndAlso (Not row.IsNull("QCType")) Then
            Dim QCTP As String = row.Item("QCType").ToString().ToLower()
            Dim MethodID As String = row.Item("ClientMethodID").ToString().ToUpper()
            If (MethodID = METHOD_ISM012) Then
                If (QCTP = "matrix_spike") OrElse (QCTP = "laboratory_control_sample") Then
                    AddError(e.Row, row.Table.Columns("RR_PercentRecoveryLimitType"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_PercentRecoveryLimitType"), EddErrors.RequiredValueMissing)
                End If
            ElseIf (MethodID = METHOD_8260B) Then
                If (QCTP = "matrix_spike") OrElse (QCTP = "matrix_spike_duplicate") OrElse (QCTP = "laboratory_control_sample") OrElse (QCTP = "laboratory_control_sample_duplicate") Then
                    AddError(e.Row, row.Table.Columns("RR_PercentRecoveryLimitType"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_PercentRecoveryLimitType"), EddErrors.RequiredValueMissing)
                End If
            Else
                RemoveError(e.Row, row.Table.Columns("RR_PercentRecoveryLimitType"), EddErrors.RequiredValueMissing)
            End If
        Else
            RemoveError(e.Row, row.Table.Columns("RR_PercentRecoveryLimitType"), EddErrors.RequiredValueMissing)
        End If
    End Sub

    ''' <summary>
    ''' Requires RR_QuantitationLimit for the QC types held in the per-method lists rather than
    ''' fixed strings. Changing those lists therefore changes which rows are flagged here, in ERR34
    ''' and in ERR46.
    ''' </summary>
    Private Sub ERR45(ByVal e As DataColumnChangeEventArgs)
        Dim row As DataRow = e.Row
        If (row.IsNull("RR_QuantitationLimit")) AndAlso (Not row.IsNull("ClientMethodID")) AndAlso (Not row.IsNull("QCType")) Then
            Dim QCTP As String = row.Item("QCType").ToString().ToLower()
            Dim MethodID As String = row.Item("ClientMethodID").ToString().ToUpper()
            If (MethodID = METHOD_ISM012) Then
                ' non-client_sample never needs a quantitation limit under ISM01.2, even when the
                ' list contains it.
                If (_methodIsm012_SampleTypes.Contains(QCTP)) AndAlso (QCTP <> "non-client_sample") Then
                    AddError(e.Row, row.Table.Columns("RR_QuantitationLimit"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_QuantitationLimit"), EddErrors.RequiredValueMissing)
                End If
            ElseIf (MethodID = METHOD_8260B) Then
                ' There is no exclusion under 8260B: every listed QC type needs the value.
                If (_method8260b_SampleTypes.Contains(QCTP)) Then
                    AddError(e.Row, row.Table.Columns("RR_QuantitationLimit"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_QuantitationLimit"), EddErrors.RequiredValueMissing)
                End If
            Else
                RemoveError(e.Row, row.Table.Columns("RR_QuantitationLimit"), EddErrors.RequiredValueMissing)
            End If
        Else
            RemoveError(e.Row, row.Table.Columns("RR_QuantitationLimit"), EddErrors.RequiredValueMissing)
        End If
    End Sub

    ''' <summary>
    ''' Checks RR_QuantitationLimitType with the same two-flag scheme as ERR34. Under ISM01.2 a
    ''' wrong value raises code 10; under 8260B a missing value raises RequiredValueMissing. Each
    ''' branch removes the flag it does not raise.
    ''' </summary>
    Private Sub ERR46(ByVal e As DataColumnChangeEventArgs)
        Dim row As DataRow = e.Row
        If (Not row.IsNull("ClientMethodID")) AndAlso (Not row.IsNull("QCType")) Then
            Dim QCTP As String = row.Item("QCType").ToString().ToLower()
            Dim MethodID As String = row.Item("ClientMethodID").ToString().ToUpper()
            If (MethodID = METHOD_ISM012) Then
                ' Presence is not tested under ISM01.2, so a stale RequiredValueMissing from an
                ' 8260B check is cleared first.
                RemoveError(e.Row, row.Table.Columns("RR_QuantitationLimitType"), EddErrors.RequiredValueMissing)
                ' A null reads as an empty string, which is not equal to "crql_sa", so a missing
                ' value is reported as code 10. "CRQL_SA" passes after lowercasing.
                If (_methodIsm012_SampleTypes.Contains(QCTP)) AndAlso (QCTP <> "non-client_sample") AndAlso (row.Item("RR_QuantitationLimitType").ToString().ToLower <> "crql_sa") Then
                    AddError(e.Row, row.Table.Columns("RR_QuantitationLimitType"), CType(10, EddErrors))
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_QuantitationLimitType"), CType(10, EddErrors))
                End If
            ElseIf (MethodID = METHOD_8260B) Then
                ' The value is not tested under 8260B, so any code 10 from an earlier ISM01.2
                ' check is cleared.
                RemoveError(e.Row, row.Table.Columns("RR_QuantitationLimitType"), CType(10, EddErrors))
                If (_method8260b_SampleTypes.Contains(QCTP)) AndAlso (row.IsNull("RR_QuantitationLimitType")) Then
                    AddError(e.Row, row.Table.Columns("RR_QuantitationLimitType"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_QuantitationLimitType"), EddErrors.RequiredValueMissing)
                End If
            Else
                ' Other methods have no rule for this column, and neither do rows without a method
                ' or QC type, so both flags are removed.
                RemoveError(e.Row, row.Table.Columns("RR_QuantitationLimitType"), EddErrors.RequiredValueMissing)
                RemoveError(e.Row, row.Table.Columns("RR_QuantitationLimitType"), CType(10, EddErrors))
            End If
        Else
            RemoveError(e.Row, row.Table.Columns("RR_QuantitationLimitType"), EddErrors.RequiredValueMissing)
            RemoveError(e.Row, row.Table.Columns("RR_QuantitationLimitType"), CType(10, EddErrors))
        End If
    End Sub

    ''' <summary>
    ''' Requires RR_RPD on duplicate rows. ISM01.2 uses only duplicate, while 8260B also includes
    ''' two duplicate QC types of its own.
    ''' </summary>
    Private Sub ERR48(ByVal e As DataColumnChangeEventArgs)
        Dim row As DataRow = e.Row
        If (row.IsNull("RR_RPD")) AndAlso (Not row.IsNull("ClientMethodID")) AndAlso (Not row.IsNull("QCType")) Then
            Dim QCTP As String = row.Item("QCType").ToString().ToLower()
            Dim MethodID As String = row.Item("ClientMethodID").ToString().ToUpper()
            If (MethodID = METHOD_ISM012) Then
                If (QCTP = "duplicate") Then
                    AddError(e.Row, row.Table.Columns("RR_RPD"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_RPD"), EddErrors.RequiredValueMissing)
                End If
            ElseIf (MethodID = METHOD_8260B) Then
                ' Matching is exact after lowercasing, so a row is flagged only when its QC type
                ' equals one of these three strings.
                If (QCTP = "duplicate") OrElse (QCTP = "matrix_spike_duplicate") OrElse (QCTP = "laboratory_control_sample_duplicate") Then
                    AddError(e.Row, row.Table.Columns("RR_RPD"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_RPD"), EddErrors.RequiredValueMissing)
                End If
            Else
                RemoveError(e.Row, row.Table.Columns("RR_RPD"), EddErrors.RequiredValueMissing)
            End If
        Else
            RemoveError(e.Row, row.Table.Columns("RR_RPD"), EddErrors.RequiredValueMissing)
        End If
    End Sub

    ''' <summary>
    ''' Applies the ERR48 QC types to RR_RPDLimitHigh. A row flagged for a missing RPD is therefore
    ''' also flagged for a missing upper RPD limit when both are null.
    ''' </summary>
    Private Sub ERR49(ByVal e As DataColumnChangeEventArgs)
        Dim row As DataRow = e.Row
        If (row.IsNull("RR_RPDLimitHigh")) AndAlso (Not row.IsNull("ClientMethodID")) AndAlso (Not row.IsNull("QCType")) Then
            Dim QCTP As String = row.Item("QCType").ToString().ToLower()
            Dim MethodID As String = row.Item("ClientMethodID").ToString().ToUpper()
            If (MethodID = METHOD_ISM012) Then
                If (QCTP = "duplicate") Then
                    AddError(e.Row, row.Table.Columns("RR_RPDLimitHigh"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_RPDLimitHigh"), EddErrors.RequiredValueMissing)
                End If
            ElseIf (MethodID = METHOD_8260B) Then
                ' Uses the same three QC types as ERR48 for 8260B. Keep the two lists in step, or
                ' a row could need an RPD without needing its limit.
                If (QCTP = "duplicate") OrElse (QCTP = "matrix_spike_duplicate") OrElse (QCTP = "laboratory_control_sample_duplicate") Then
                    AddError(e.Row, row.Table.Columns("RR_RPDLimitHigh"), EddErrors.RequiredValueMissing)
                Else
                    RemoveError(e.Row, row.Table.Columns("RR_RPDLimitHigh"), EddErrors.RequiredValueMissing)
                End If
            Else
                RemoveError(e.Row, row.Table.Columns("RR_RPDLimitHigh"), EddErrors.RequiredValueMissing)
            End If
        Else
            RemoveError(e.Row, row.Table.Columns("RR_RPDLimitHigh"), EddErrors.RequiredValueMissing)
        End If
    End Sub

End Class
