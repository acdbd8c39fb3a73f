Imports System.Data
Imports System.Data.SqlClient
Imports EarthSoft.Common
Imports EarthSoft.Common.IO
Imports EarthSoft.Common.Collections
Imports EarthSoft.Common.ExtensionMethods
Imports EarthSoft.EDP
Imports EarthSoft.EDP.Common

Partial Public Class SEDDHandler
    Inherits EddCustomHandler

#Region "Class Members"

#Region "Methods"
#End Region

#Region "Controlled Codes"
#End Region

#End Region

#Region "Sequences"
    '50
    Private Sub ERR50(ByVal e As System.Data.DataColumnChangeEventArgs)
        ' Requires RR_RPDLimitType on duplicate-type QC rows. Every rule here has one shape: it
        ' sets the error only when the target is missing and both the method and QCType are known,
        ' and clears it on every other path. That way the flag follows the row's current state and
        ' disappears once any input changes.
        With e.Row
            ' A null method or QCType clears rather than flags, because the rule can't tell which
            ' types need the field until both are entered.
            If .IsNull("RR_RPDLimitType") AndAlso Not .IsNull("ClientMethodID") AndAlso Not .IsNull("QCType") Then
                ' Lowercased so "Duplicate" and "DUPLICATE" compare equal to the lowercase
                ' literals below.
                Dim qcType As String = .Item("QCType").ToString.ToLower()
                Dim method As String = .Item("ClientMethodID").ToString.ToUpper()
                ' ISM01.2 needs the RPD limit type only on plain duplicates.
                If method = METHOD_ISM012 Then
                    If qcType = "duplicate" Then
                        ' The error is attached to the RR_RPDLimitType column passed in, whichever
                        ' column's change triggered the rule, so the flag sits on the field that
                        ' needs filling.
                        AddError(e.Row, .Table.Columns("RR_RPDLimitType"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("RR_RPDLimitType"), EddErrors.ERR66)
                    End If
                ElseIf method = METHOD_8260B Then
                    ' 8260B needs it on all three duplicate kinds. For example, QCType
                    ' "Matrix_Spike_Duplicate" lowercases to "matrix_spike_duplicate" and sets
                    ' code 66 when the limit type is null.
                    If qcType = "duplicate" OrElse _
                       qcType = "matrix_spike_duplicate" OrElse _
                       qcType = "laboratory_control_sample_duplicate" Then
                        AddError(e.Row, .Table.Columns("RR_RPDLimitType"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("RR_RPDLimitType"), EddErrors.ERR66)
                    End If
                Else
                    ' Methods other than the two known ones carry no requirement, so any earlier
                    ' flag is removed.
                    RemoveError(e.Row, .Table.Columns("RR_RPDLimitType"), EddErrors.ERR66)
                End If
            Else
                ' Reached when the field is filled or a deciding column is empty; in either case
                ' the requirement no longer applies.
                RemoveError(e.Row, .Table.Columns("RR_RPDLimitType"), EddErrors.ERR66)
            End If
        End With
    End Sub
    '51
    Private Sub ERR51(ByVal e As System.Data.DataColumnChangeEventArgs)
        With e.Row
            ' Requires A_PPC_FinalAmount. The method comes from the A_PPC_ prefixed column, not
            ' the root ClientMethodID that ERR50 reads, so a row with only the root method set is
            ' cleared here.
            If .IsNull("A_PPC_FinalAmount") AndAlso Not .IsNull("A_PPC_ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower()
                Dim method As String = .Item("A_PPC_ClientMethodID").ToString.ToUpper()
                If method = METHOD_ISM012 Then
                    ' For ISM01.2, a listed type still escapes the requirement when it is
                    ' "non-client_sample". The exclusion holds whether or not the list contains
                    ' that code.
                    If _methodIsm012_SampleTypes.Contains(qcType) AndAlso _
                       qcType <> "non-client_sample" Then
                        AddError(e.Row, .Table.Columns("A_PPC_FinalAmount"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("A_PPC_FinalAmount"), EddErrors.ERR66)
                    End If
                ElseIf method = METHOD_8260B Then
                    ' For 8260B, list membership alone decides; there is no non-client exclusion
                    ' in this branch.
                    If _method8260b_SampleTypes.Contains(qcType) Then
                        AddError(e.Row, .Table.Columns("A_PPC_FinalAmount"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("A_PPC_FinalAmount"), EddErrors.ERR66)
                    End If
                Else
                    RemoveError(e.Row, .Table.Columns("A_PPC_FinalAmount"), EddErrors.ERR66)
                End If
            Else
                ' Clearing here is what removes the flag once a final amount is entered.
                RemoveError(e.Row, .Table.Columns("A_PPC_FinalAmount"), EddErrors.ERR66)
            End If
        End With
    End Sub
    '52
    Private Sub ERR52(ByVal e As System.Data.DataColumnChangeEventArgs)
        With e.Row
            ' This rule checks a controlled value rather than presence, so it never tests the
            ' target for null and runs even when the column is filled.
            If Not .IsNull("A_PPC_ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower
                Dim method As String = .Item("A_PPC_ClientMethodID").ToString.ToUpper()
                If method = METHOD_ISM012 Then
                    ' A null A_PPC_PreparationPlusCleanupType reads as DBNull, whose ToString is
                    ' an empty string, so "" <> "preparation" sets code 11. A filled "Preparation"
                    ' lowercases to "preparation" and clears it.
                    If _methodIsm012_SampleTypes.Contains(qcType) AndAlso _
                       qcType <> "non-client_sample" AndAlso _
                       .Item("A_PPC_PreparationPlusCleanupType").ToString.ToLower <> "preparation" Then
                        AddError(e.Row, .Table.Columns("A_PPC_PreparationPlusCleanupType"), 11)
                    Else
                        RemoveError(e.Row, .Table.Columns("A_PPC_PreparationPlusCleanupType"), 11)
                    End If
                Else
                    ' Only ISM01.2 restricts this value; 8260B and other methods are cleared.
                    RemoveError(e.Row, .Table.Columns("A_PPC_PreparationPlusCleanupType"), 11)
                End If
            Else
                RemoveError(e.Row, .Table.Columns("A_PPC_PreparationPlusCleanupType"), 11)
            End If
        End With
    End Sub
    '53
    Private Sub ERR53(ByVal e As System.Data.DataColumnChangeEventArgs)
        With e.Row
            ' Same value check as ERR52, applied to A_PPC_PreparationType under its own code 14.
            If Not .IsNull("A_PPC_ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower
                Dim method As String = .Item("A_PPC_ClientMethodID").ToString.ToUpper
                If method = METHOD_ISM012 Then
                    ' An error needs both allowed values to fail. "Manual" passes through the
                    ' second comparison, while a null value (ToString gives "") fails both and
                    ' flags.
                    If _methodIsm012_SampleTypes.Contains(qcType) AndAlso _
                       qcType <> "non-client_sample" AndAlso _
                       .Item("A_PPC_PreparationType").ToString.ToLower <> "automated" AndAlso _
                       .Item("A_PPC_PreparationType").ToString.ToLower <> "manual" Then
                        AddError(e.Row, .Table.Columns("A_PPC_PreparationType"), 14)
                    Else
                        RemoveError(e.Row, .Table.Columns("A_PPC_PreparationType"), 14)
                    End If
                Else
                    RemoveError(e.Row, .Table.Columns("A_PPC_PreparationType"), 14)
                End If
            Else
                RemoveError(e.Row, .Table.Columns("A_PPC_PreparationType"), 14)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Requires A_PPC_PreparedDate with the same method and QC-type split as ERR51, so the date and
    ''' the final amount are demanded for exactly the same rows.
    ''' </summary>
    Private Sub ERR54(ByVal e As System.Data.DataColumnChangeEventArgs)
        With e.Row
            ' A filled date goes straight to the clear branch, so entering it removes an earlier
            ' flag.
            If .IsNull("A_PPC_PreparedDate") AndAlso Not .IsNull("A_PPC_ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower
                Dim method As String = .Item("A_PPC_ClientMethodID").ToString.ToUpper()
                If method = METHOD_ISM012 Then
                    If _methodIsm012_SampleTypes.Contains(qcType) AndAlso _
                       qcType <> "non-client_sample" Then
                        AddError(e.Row, .Table.Columns("A_PPC_PreparedDate"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("A_PPC_PreparedDate"), EddErrors.ERR66)
                    End If
                ElseIf method = METHOD_8260B Then
                    If _method8260b_SampleTypes.Contains(qcType) Then
                        AddError(e.Row, .Table.Columns("A_PPC_PreparedDate"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("A_PPC_PreparedDate"), EddErrors.ERR66)
                    End If
                Else
                    RemoveError(e.Row, .Table.Columns("A_PPC_PreparedDate"), EddErrors.ERR66)
                End If
            Else
                RemoveError(e.Row, .Table.Columns("A_PPC_PreparedDate"), EddErrors.ERR66)
            End If
        End With
    End Sub
    '55
    Private Sub ERR55(ByVal e As System.Data.DataColumnChangeEventArgs)
        With e.Row
            ' Requires A_A_ClientAnalyteName, keyed on the A_ClientMethodID column and only for
            ' ISM01.2; an 8260B row always clears.
            If .IsNull("A_A_ClientAnalyteName") AndAlso Not .IsNull("A_ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower
                Dim method As String = .Item("A_ClientMethodID").ToString.ToUpper
                If method = METHOD_ISM012 Then
                    If _methodIsm012_SampleTypes.Contains(qcType) AndAlso _
                       qcType <> "non-client_sample" Then
                        AddError(e.Row, .Table.Columns("A_A_ClientAnalyteName"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("A_A_ClientAnalyteName"), EddErrors.ERR66)
                    End If
                Else
                    RemoveError(e.Row, .Table.Columns("A_A_ClientAnalyteName"), EddErrors.ERR66)
                End If
            Else
                RemoveError(e.Row, .Table.Columns("A_A_ClientAnalyteName"), EddErrors.ERR66)
            End If
        End With
    End Sub
    '57
    Private Sub ERR57(ByVal e As System.Data.DataColumnChangeEventArgs)
        With e.Row
            ' Controlled-value check like ERR52: it runs whether or not A_A_DetectionLimitType is
            ' filled.
            If Not .IsNull("A_ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower
                Dim method As String = .Item("A_ClientMethodID").ToString.ToUpper()
                If method = METHOD_ISM012 Then
                    ' The detection limit type is uppercased before comparing, so "mdl" passes. A
                    ' null value becomes "" and sets code 12.
                    If _methodIsm012_SampleTypes.Contains(qcType) AndAlso _
                       qcType <> "non-client_sample" AndAlso _
                       .Item("A_A_DetectionLimitType").ToString.ToUpper <> "MDL" Then
                        AddError(e.Row, .Table.Columns("A_A_DetectionLimitType"), 12)
                    Else
                        RemoveError(e.Row, .Table.Columns("A_A_DetectionLimitType"), 12)
                    End If
                Else
                    RemoveError(e.Row, .Table.Columns("A_A_DetectionLimitType"), 12)
                End If
            Else
                RemoveError(e.Row, .Table.Columns("A_A_DetectionLimitType"), 12)
            End If
        End With
    End Sub
    '58
    Private Sub ERR58(ByVal e As System.Data.DataColumnChangeEventArgs)
        With e.Row
            ' Requires A_A_PercentRecovery only for 8260B rows whose type is in the 8260B list;
            ' ISM01.2 rows fall to the clear branch.
            If .IsNull("A_A_PercentRecovery") AndAlso Not .IsNull("A_ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower
                Dim method As String = .Item("A_ClientMethodID").ToString.ToUpper
                If method = METHOD_8260B Then
                    If _method8260b_SampleTypes.Contains(qcType) Then
                        AddError(e.Row, .Table.Columns("A_A_PercentRecovery"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("A_A_PercentRecovery"), EddErrors.ERR66)
                    End If
                Else
                    RemoveError(e.Row, .Table.Columns("A_A_PercentRecovery"), EddErrors.ERR66)
                End If
            Else
                RemoveError(e.Row, .Table.Columns("A_A_PercentRecovery"), EddErrors.ERR66)
            End If
        End With
    End Sub
    '59
    Private Sub ERR59(ByVal e As System.Data.DataColumnChangeEventArgs)
        With e.Row
            ' Requires A_A_LotNumber for listed ISM01.2 types other than non-client samples; every
            ' other method clears.
            If .IsNull("A_A_LotNumber") AndAlso Not .IsNull("A_ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower
                Dim method As String = .Item("A_ClientMethodID").ToString.ToUpper
                If method = METHOD_ISM012 Then
                    If _methodIsm012_SampleTypes.Contains(qcType) AndAlso _
                       qcType <> "non-client_sample" Then
                        AddError(e.Row, .Table.Columns("A_A_LotNumber"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("A_A_LotNumber"), EddErrors.ERR66)
                    End If
                Else
                    RemoveError(e.Row, .Table.Columns("A_A_LotNumber"), EddErrors.ERR66)
                End If
            Else
                RemoveError(e.Row, .Table.Columns("A_A_LotNumber"), EddErrors.ERR66)
            End If
        End With
    End Sub
    '60
    Private Sub ERR60(ByVal e As System.Data.DataColumnChangeEventArgs)
        With e.Row
            ' Same requirement as ERR59, applied to A_A_PeakID.
            If .IsNull("A_A_PeakID") AndAlso Not .IsNull("A_ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower
                Dim method As String = .Item("A_ClientMethodID").ToString.ToUpper
                If method = METHOD_ISM012 Then
                    If _methodIsm012_SampleTypes.Contains(qcType) AndAlso _
                       qcType <> "non-client_sample" Then
                        AddError(e.Row, .Table.Columns("A_A_PeakID"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("A_A_PeakID"), EddErrors.ERR66)
                    End If
                Else
                    RemoveError(e.Row, .Table.Columns("A_A_PeakID"), EddErrors.ERR66)
                End If
            Else
                RemoveError(e.Row, .Table.Columns("A_A_PeakID"), EddErrors.ERR66)
            End If
        End With
    End Sub
    '61
    Private Sub ERR61(ByVal e As System.Data.DataColumnChangeEventArgs)
        With e.Row
            ' Same requirement as ERR59, applied to A_A_QuantitationLimit.
            If .IsNull("A_A_QuantitationLimit") AndAlso Not .IsNull("A_ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower
                Dim method As String = .Item("A_ClientMethodID").ToString.ToUpper
                If method = METHOD_ISM012 Then
                    If _methodIsm012_SampleTypes.Contains(qcType) AndAlso _
                       qcType <> "non-client_sample" Then
                        AddError(e.Row, .Table.Columns("A_A_QuantitationLimit"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("A_A_QuantitationLimit"), EddErrors.ERR66)
                    End If
                Else
                    RemoveError(e.Row, .Table.Columns("A_A_QuantitationLimit"), EddErrors.ERR66)
                End If
            Else
                RemoveError(e.Row, .Table.Columns("A_A_QuantitationLimit"), EddErrors.ERR66)
            End If
        End With
    End Sub
    '62
    Private Sub ERR62(ByVal e As System.Data.DataColumnChangeEventArgs)
        With e.Row
            ' Controlled-value check like ERR57 on A_A_QuantitationLimitType; it runs even when
            ' the value is present.
            If Not .IsNull("A_ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower
                Dim method As String = .Item("A_ClientMethodID").ToString.ToUpper
                If method = METHOD_ISM012 Then
                    ' Uppercased comparison, so "crql" passes. A null type reads as "" and sets
                    ' code 13.
                    If _methodIsm012_SampleTypes.Contains(qcType) AndAlso _
                       qcType <> "non-client_sample" AndAlso _
                       .Item("A_A_QuantitationLimitType").ToString.ToUpper <> "CRQL" Then
                        AddError(e.Row, .Table.Columns("A_A_QuantitationLimitType"), 13)
                    Else
                        RemoveError(e.Row, .Table.Columns("A_A_QuantitationLimitType"), 13)
                    End If
                Else
                    RemoveError(e.Row, .Table.Columns("A_A_QuantitationLimitType"), 13)
                End If
            Else
                RemoveError(e.Row, .Table.Columns("A_A_QuantitationLimitType"), 13)
            End If
        End With
    End Sub
    '63
    Private Sub ERR63(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal prefix As String)
        ' Requires LabSampleID. The caller's prefix picks which method column is read: "A_" reads
        ' A_ClientMethodID, "A_PPC_" reads A_PPC_ClientMethodID, and "" reads ClientMethodID. A
        ' prefix that names no column makes IsNull throw an ArgumentException.
        With e.Row
            If .IsNull("LabSampleID") AndAlso Not .IsNull(prefix & "ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower
                Dim method As String = .Item(prefix & "ClientMethodID").ToString.ToUpper
                If method = METHOD_ISM012 Then
                    ' There is no non-client_sample exclusion here. Any QC type in the ISM01.2
                    ' list needs a lab sample ID, including that code if the list holds it.
                    If _methodIsm012_SampleTypes.Contains(qcType) Then
                        AddError(e.Row, .Table.Columns("LabSampleID"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("LabSampleID"), EddErrors.ERR66)
                    End If
                ElseIf method = METHOD_8260B Then
                    ' This branch uses the 8260B list, so LabSampleID can be required under either
                    ' method.
                    If _method8260b_SampleTypes.Contains(qcType) Then
                        AddError(e.Row, .Table.Columns("LabSampleID"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("LabSampleID"), EddErrors.ERR66)
                    End If
                Else
                    RemoveError(e.Row, .Table.Columns("LabSampleID"), EddErrors.ERR66)
                End If
            Else
                RemoveError(e.Row, .Table.Columns("LabSampleID"), EddErrors.ERR66)
            End If
        End With
    End Sub
    '64
    Private Sub ERR64(ByVal e As System.Data.DataColumnChangeEventArgs)
        With e.Row
            If .IsNull("A_A_StandardSource") AndAlso Not .IsNull("A_ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower
                Dim method As String = .Item("A_ClientMethodID").ToString.ToUpper
                If method = METHOD_ISM012 Then
                    If _methodIsm012_SampleTypes.Contains(qcType) AndAlso _
                       qcType <> "non-client_sample" Then
                        AddError(e.Row, .Table.Columns("A_A_StandardSource"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("A_A_StandardSource"), EddErrors.ERR66)
                    End If
                Else
                    RemoveError(e.Row, .Table.Columns("A_A_StandardSource"), EddErrors.ERR66)
                End If
            Else
                RemoveError(e.Row, .Table.Columns("A_A_StandardSource"), EddErrors.ERR66)
            End If
        End With
    End Sub

    '65
    Private Sub ERR65(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
        With e.Row
            ' Requires CustodyID for 8260B, using the caller's prefix to locate the method column
            ' as in ERR63.
            If .IsNull("CustodyID") AndAlso Not .IsNull(prefix & "ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower
                Dim method As String = .Item(prefix & "ClientMethodID").ToString.ToUpper
                ' Only 8260B requires custody; ISM01.2 and other methods clear.
                If method = METHOD_8260B Then
                    ' The required types are named inline rather than read from
                    ' _method8260b_SampleTypes, so changing that list has no effect here. For
                    ' example, "Field_Sample" lowercases to "field_sample" and flags when
                    ' CustodyID is null.
                    If qcType = "field_sample" OrElse _
                       qcType = "duplicate" OrElse _
                       qcType = "matrix_spike" OrElse _
                       qcType = "matrix_spike_duplicate" Then
                        AddError(e.Row, .Table.Columns("CustodyID"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("CustodyID"), EddErrors.ERR66)
                    End If
                Else
                    RemoveError(e.Row, .Table.Columns("CustodyID"), EddErrors.ERR66)
                End If
            Else
                RemoveError(e.Row, .Table.Columns("CustodyID"), EddErrors.ERR66)
            End If
        End With
    End Sub
    '66
    Private Sub ERR66(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
        With e.Row
            ' Requires MethodBatch for the same four 8260B QC types as ERR65. These two inline
            ' lists are independent, so an edit to one doesn't reach the other.
            If .IsNull("MethodBatch") AndAlso Not .IsNull(prefix & "ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower
                Dim method As String = .Item(prefix & "ClientMethodID").ToString.ToUpper
                If method = METHOD_8260B Then
                    If qcType = "field_sample" OrElse _
                       qcType = "duplicate" OrElse _
                       qcType = "matrix_spike" OrElse _
                       qcType = "matrix_spike_duplicate" Then
                        AddError(e.Row, .Table.Columns("MethodBatch"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("MethodBatch"), EddErrors.ERR66)
                    End If
                Else
                    RemoveError(e.Row, .Table.Columns("MethodBatch"), EddErrors.ERR66)
                End If
            Else
                RemoveError(e.Row, .Table.Columns("MethodBatch"), EddErrors.ERR66)
            End If
        End With
    End Sub
    '67
    Private Sub ERR67(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
        With e.Row
            ' Requires OriginalLabSampleID for 8260B, and only when the row is a laboratory
            ' control sample duplicate.
            If .IsNull("OriginalLabSampleID") AndAlso Not .IsNull(prefix & "ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower
                Dim method As String = .Item(prefix & "ClientMethodID").ToString.ToUpper
                If method = METHOD_8260B Then
                    ' Exact match after lowercasing; any other QC type, including the other
                    ' duplicate kinds, clears the error.
                    If qcType = "laboratory_control_sample_duplicate" Then
                        AddError(e.Row, .Table.Columns("OriginalLabSampleID"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("OriginalLabSampleID"), EddErrors.ERR66)
                    End If
                Else
                    RemoveError(e.Row, .Table.Columns("OriginalLabSampleID"), EddErrors.ERR66)
                End If
            Else
                RemoveError(e.Row, .Table.Columns("OriginalLabSampleID"), EddErrors.ERR66)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Requires ProjectName for 8260B rows whose QC type is in the 8260B list. The prefix picks the
    ''' method column as in ERR63.
    ''' </summary>
    Private Sub ERR68(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
        With e.Row
            If .IsNull("ProjectName") AndAlso Not .IsNull(prefix & "ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower
                Dim method As String = .Item(prefix & "ClientMethodID").ToString.ToUpper
                If method = METHOD_8260B Then
                    If _method8260b_SampleTypes.Contains(qcType) Then
                        AddError(e.Row, .Table.Columns("ProjectName"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("ProjectName"), EddErrors.ERR66)
                    End If
                Else
                    RemoveError(e.Row, .Table.Columns("ProjectName"), EddErrors.ERR66)
                End If
            Else
                RemoveError(e.Row, .Table.Columns("ProjectName"), EddErrors.ERR66)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Requires A_AnalyzedAmount under the same 8260B list test as ERR68, so both fields are
    ''' demanded for identical rows.
    ''' </summary>
    Private Sub ERR69(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
        With e.Row
            If .IsNull("A_AnalyzedAmount") AndAlso Not .IsNull(prefix & "ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower
                Dim method As String = .Item(prefix & "ClientMethodID").ToString.ToUpper
                If method = METHOD_8260B Then
                    If _method8260b_SampleTypes.Contains(qcType) Then
                        AddError(e.Row, .Table.Columns("A_AnalyzedAmount"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("A_AnalyzedAmount"), EddErrors.ERR66)
                    End If
                Else
                    RemoveError(e.Row, .Table.Columns("A_AnalyzedAmount"), EddErrors.ERR66)
                End If
            Else
                RemoveError(e.Row, .Table.Columns("A_AnalyzedAmount"), EddErrors.ERR66)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Flags A_HeatedPurge only when it is null, the prefixed method column and QCType are both
    ''' present, and the method and type pass the test below. The prefix resolves the method column
    ''' as in ERR63.
    ''' </summary>
    Private Sub ERR70(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
        With e.Row
            If .IsNull("A_HeatedPurge") AndAlso Not .IsNull(prefix & "ClientMethodID") AndAlso Not .IsNull("QCType") Then
                Dim qcType As String = .Item("QCType").ToString.ToLower
                Dim method As String = .Item(prefix & "ClientMethodID").ToString.ToUpper
                If method = METHOD_8260B Then
                    If _method8260b_SampleTypes.Contains(qcType) Then
                        AddError(e.Row, .Table.Columns("A_HeatedPurge"), EddErrors.ERR66)
                    Else
                        RemoveError(e.Row, .Table.Columns("A_HeatedPurge"), EddErrors.ERR66)
                    End If
                Else
                    RemoveError(e.Row, .Table.Columns("A_HeatedPurge"), EddErrors.ERR66)
                End If
            Else
                ' A filled A_HeatedPurge, or a missing method or QC type, lands here and removes
                ' any earlier code 66 on the column.
                RemoveError(e.Row, .Table.Columns("A_HeatedPurge"), EddErrors.ERR66)
            End If
        End With
    End Sub

#End Region

End Class
