Imports EarthSoft.EDP
Imports EarthSoft.Common.NET
Imports System.IO
Imports System.Runtime.CompilerServices

Partial Public Class SEDDHandler
    Inherits EarthSoft.EDP.EddCustomHandler

#Region "#####   Private Types    #####"

#End Region

#Region "#####   Private Fields   #####"
#End Region

#Region "#####   Public Methods   #####"

#End Region

#Region "#####   Handlers   #####"

    ' Preservative is provided, Preservative must only be reported if QCTYPE = Field_Sample, MS, or Duplicate.
    ' When SampleType = Field_Sample and DataTypeCategoryType is vial_soil or volatiles_liquid, Preservative is required.
    Private Sub ERR21(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal prefix As String)
        With e.Row
            ' The warning here marks a missing Preservative. A filled Preservative, or a row
            ' lacking the method or QC type, clears the warning and stops, so only rows with an
            ' empty Preservative can be flagged. DataRow.IsNull with a name throws if the table
            ' has no such column, so the table must carry Preservative, QCType and prefix &
            ' "ClientMethodID".
            If Not .IsNull("Preservative") OrElse .IsNull(prefix & "ClientMethodID") OrElse .IsNull("QCType") Then
                ' Each branch either adds or removes the same warning. Rerunning the check after
                ' any column change therefore leaves the row's warning state matching its current
                ' values, not earlier ones.
                RemoveError(e.Row, e.Row.Table.Columns("Preservative"), EddErrors.WarnUnanticipatedValue)
                Exit Sub
            End If
            ' QC type is lowered and method is uppered, so differently cased input still matches:
            ' "Field_Sample" becomes "field_sample".
            Dim qcType As String = .Item("QCType").ToString.ToLower
            Dim method As String = .Item(prefix & "ClientMethodID").ToString.ToUpper
            If method = METHOD_ISM012 Then
                ' Worked trace: method "ism01.2", QCType "Matrix_Spike" and an empty Preservative
                ' reach this test as "matrix_spike", and the warning is added. The same row with
                ' QCType "Method_Blank" takes the Else branch and the warning is cleared.
                If qcType = "field_sample" OrElse qcType = "matrix_spike" OrElse qcType = "duplicate" Then
                    AddError(e.Row, e.Row.Table.Columns("Preservative"), EddErrors.WarnUnanticipatedValue)
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("Preservative"), EddErrors.WarnUnanticipatedValue)
                End If
            ElseIf method = METHOD_8260B Then
                ' For 8260B the set also includes matrix_spike_duplicate, which the ISM01.2 branch
                ' above does not flag.
                If qcType = "field_sample" OrElse qcType = "matrix_spike" OrElse _
                   qcType = "matrix_spike_duplicate" OrElse qcType = "duplicate" Then
                    AddError(e.Row, e.Row.Table.Columns("Preservative"), EddErrors.WarnUnanticipatedValue)
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("Preservative"), EddErrors.WarnUnanticipatedValue)
                End If
            Else
                ' Any other method clears the warning, so a warning left from an earlier method
                ' value does not survive a change of method.
                RemoveError(e.Row, e.Row.Table.Columns("Preservative"), EddErrors.WarnUnanticipatedValue)
            End If
        End With
    End Sub



    ' Project ID is invalid for the QC Type and Client Method ID
    ' ISM01.2
    ' Project ID must not be provided for when QCType = non-client_sample.
    ' Project ID must be provided when QCType = client samples, spike samples, duplicates, spike duplicates.
    ' 8260B
    ' Project ID must not be provided for all QCTypes.
    Private Sub ERR22(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal prefix As String)
        With e.Row
            ' Same guard shape as ERR21: only an empty ProjectID can be flagged. The code is the
            ' number 22 cast to EddErrors, and the same value must be passed to AddError and
            ' RemoveError for one to undo the other.
            If Not .IsNull("ProjectID") OrElse .IsNull(prefix & "ClientMethodID") OrElse .IsNull("QCType") Then
                RemoveError(e.Row, e.Row.Table.Columns("ProjectID"), CType(22, EddErrors))
                Exit Sub
            End If
            Dim qcType As String = .Item("QCType").ToString.ToLower
            Dim method As String = .Item(prefix & "ClientMethodID").ToString.ToUpper
            If method = METHOD_ISM012 Then
                ' The explicit exclusion means "non-client_sample" never raises the warning, even
                ' if it appears in _methodIsm012_SampleTypes. Example: QCType "Duplicate" in the
                ' list with an empty ProjectID adds code 22.
                If _methodIsm012_SampleTypes.Contains(qcType) AndAlso qcType <> "non-client_sample" Then
                    AddError(e.Row, e.Row.Table.Columns("ProjectID"), CType(22, EddErrors))
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("ProjectID"), CType(22, EddErrors))
                End If
            ElseIf method = METHOD_8260B Then
                ' 8260B flags every QC type in its list, with no exclusion.
                If _method8260b_SampleTypes.Contains(qcType) Then
                    AddError(e.Row, e.Row.Table.Columns("ProjectID"), CType(22, EddErrors))
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("ProjectID"), CType(22, EddErrors))
                End If
            Else
                RemoveError(e.Row, e.Row.Table.Columns("ProjectID"), CType(22, EddErrors))
            End If
        End With
    End Sub
    ' QCCategory is not compatible with the QC Type
    Private Sub ERR23(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal prefix As String)
        With e.Row
            ' Unlike the other guards, this one does not stop on a filled QCCategory, because this
            ' rule tests the category's value rather than its absence.
            If .IsNull(prefix & "ClientMethodID") OrElse .IsNull("QCType") Then
                RemoveError(e.Row, e.Row.Table.Columns("QCCategory"), CType(4, EddErrors))
                Exit Sub
            End If
            Dim qcTypeLower As String = .Item("QCType").ToString.ToLower
            Dim match As Boolean = False
            ' A null QCCategory turns into "" through ToString on DBNull. An empty string matches
            ' no required category, so a listed QC type with no category is flagged.
            Dim qcCategoryLower As String = .Item("QCCategory").ToString.ToLower
            Dim method As String = .Item(prefix & "ClientMethodID").ToString.ToUpper
            If method = METHOD_ISM012 Then
                ' Each listed QC type accepts exactly one category, and any other QC type sets
                ' match to True and is accepted. Example: "matrix_spike" with "Spike" lowers to
                ' "spike" and clears code 4, while "matrix_spike" with "blank" adds code 4.
                Select Case qcTypeLower
                    ' For ISM01.2, post_digestion_spike needs the same "spike" category as
                    ' matrix_spike.
                    Case "matrix_spike", "post_digestion_spike"   ' Spike
                        If qcCategoryLower = "spike" Then match = True
                    Case "duplicate"    ' Duplicate
                        If qcCategoryLower = "duplicate" Then match = True
                    Case "laboratory_control_sample"    ' Blank Spike
                        If qcCategoryLower = "blank_spike" Then match = True
                    Case "method_blank" ' Blank
                        If qcCategoryLower = "blank" Then match = True
                    ' serial_dilution is checked only under ISM01.2. Under 8260B it falls to Case
                    ' Else and any category passes.
                    Case "serial_dilution" ' Serial Dilution
                        If qcCategoryLower = "serial_dilution" Then match = True
                    Case Else
                        match = True
                End Select
                If (Not match) Then
                    AddError(e.Row, e.Row.Table.Columns("QCCategory"), CType(4, EddErrors))
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("QCCategory"), CType(4, EddErrors))
                End If
            ElseIf method = METHOD_8260B Then
                ' 8260B adds the duplicate variants: matrix_spike_duplicate needs spike_duplicate,
                ' and laboratory_control_sample_duplicate needs blank_spike_duplicate.
                ' post_digestion_spike and serial_dilution fall to Case Else here.
                Select Case qcTypeLower
                    Case "matrix_spike"   ' Spike
                        If qcCategoryLower = "spike" Then match = True
                    Case "matrix_spike_duplicate" ' Spike Duplicate
                        If qcCategoryLower = "spike_duplicate" Then match = True
                    Case "duplicate"    ' Duplicate
                        If qcCategoryLower = "duplicate" Then match = True
                    Case "laboratory_control_sample"    ' Blank Spike
                        If qcCategoryLower = "blank_spike" Then match = True
                    Case "laboratory_control_sample_duplicate"    ' Blank Spike Duplicate
                        If qcCategoryLower = "blank_spike_duplicate" Then match = True
                    Case "method_blank" ' Blank
                        If qcCategoryLower = "blank" Then match = True
                    Case Else
                        match = True
                End Select
                If (Not match) Then
                    AddError(e.Row, e.Row.Table.Columns("QCCategory"), CType(4, EddErrors))
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("QCCategory"), CType(4, EddErrors))
                End If
            Else
                ' Methods other than the two known ones never keep code 4.
                RemoveError(e.Row, e.Row.Table.Columns("QCCategory"), CType(4, EddErrors))
            End If
        End With
    End Sub
    'QCLinkage is populated but there are invalid values based on the QC Type.
    Private Sub ERR24(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal prefix As String)
        With e.Row
            ' This check uses two codes on one column: 6 for ISM01.2 and 7 for 8260B. The guard
            ' clears both, so an incomplete row carries neither.
            If .IsNull(prefix & "ClientMethodID") OrElse .IsNull("QCType") Then
                RemoveError(e.Row, e.Row.Table.Columns("QCLinkage"), CType(6, EddErrors))
                RemoveError(e.Row, e.Row.Table.Columns("QCLinkage"), CType(7, EddErrors))
                Exit Sub
            End If
            Dim qcTypeLower As String = .Item("QCType").ToString.ToLower
            ' Despite its name, this variable holds the lowered QCLinkage. A null linkage becomes
            ' "" and fails every linkage comparison below.
            Dim qcCategoryLower As String = .Item("QCLinkage").ToString.ToLower
            Dim match As Boolean = False
            Dim method As String = .Item(prefix & "ClientMethodID").ToString.ToUpper
            If method = METHOD_ISM012 Then
                ' Clearing code 7 first removes any stale 8260B result when the method changes to
                ' ISM01.2. With this step, at most one of the two codes stays on the column.
                RemoveError(e.Row, e.Row.Table.Columns("QCLinkage"), CType(7, EddErrors))
                Select Case qcTypeLower
                    ' Example: QCType "Duplicate" with QCLinkage "LabReportingBatch" matches and
                    ' clears code 6, while "PreparationBatch" on the same row adds code 6.
                    Case "matrix_spike", "post_digestion_spike", "duplicate", "serial_dilution"   ' MS and Duplicate AKA Duplicate and Analytical Triplicate
                        If qcCategoryLower = "labreportingbatch" Then match = True
                    ' Blanks and laboratory control samples link to the preparation batch instead
                    ' of the reporting batch.
                    Case "laboratory_control_sample", "method_blank"    ' Laboratory Control Sample  and MB AKA Blank and Blank Spike
                        If qcCategoryLower = "preparationbatch" Then match = True
                    Case Else
                        match = True
                End Select
                If (Not match) Then
                    AddError(e.Row, e.Row.Table.Columns("QCLinkage"), CType(6, EddErrors))
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("QCLinkage"), CType(6, EddErrors))
                End If
            ElseIf method = METHOD_8260B Then
                ' Mirror of the ISM01.2 branch: code 6 is dropped before code 7 is decided.
                RemoveError(e.Row, e.Row.Table.Columns("QCLinkage"), CType(6, EddErrors))
                Select Case qcTypeLower
                    ' Under 8260B, duplicates and spikes must link to "methodbatch", not
                    ' "labreportingbatch". An ISM01.2-style linkage on an 8260B spike is therefore
                    ' flagged with code 7.
                    Case "duplicate", "matrix_spike", "matrix_spike_duplicate"   ' MS and Duplicate
                        If qcCategoryLower = "methodbatch" Then match = True
                    Case "method_blank", "laboratory_control_sample", "laboratory_control_sample_duplicate"    ' Laboratory Control Sample
                        If qcCategoryLower = "preparationbatch" Then match = True
                    Case Else
                        match = True
                End Select
                If (Not match) Then
                    AddError(e.Row, e.Row.Table.Columns("QCLinkage"), CType(7, EddErrors))
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("QCLinkage"), CType(7, EddErrors))
                End If
            Else
                ' For an unknown method, both codes are cleared so that neither method's result
                ' lingers.
                RemoveError(e.Row, e.Row.Table.Columns("QCLinkage"), CType(6, EddErrors))
                RemoveError(e.Row, e.Row.Table.Columns("QCLinkage"), CType(7, EddErrors))
            End If
        End With
    End Sub
    ' Quarantine is provided and must only be reported if QCTYPE = Matrix Spike or Duplicate.
    Private Sub ERR25(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal prefix As String)
        With e.Row
            ' Only an empty Quarantine can be flagged. Only ISM01.2 has a rule, so 8260B rows
            ' always reach the Else branch and are cleared.
            If Not .IsNull("Quarantine") OrElse .IsNull(prefix & "ClientMethodID") OrElse .IsNull("QCType") Then
                RemoveError(e.Row, e.Row.Table.Columns("Quarantine"), EddErrors.WarnUnanticipatedValue)
                Exit Sub
            End If
            Dim qcType As String = .Item("QCType").ToString.ToLower
            Dim method As String = .Item(prefix & "ClientMethodID").ToString.ToUpper
            If method = METHOD_ISM012 Then
                ' Example: ISM01.2 with QCType "duplicate" and no Quarantine adds the warning,
                ' while "field_sample" clears it.
                If qcType = "matrix_spike" OrElse qcType = "duplicate" Then
                    AddError(e.Row, e.Row.Table.Columns("Quarantine"), EddErrors.WarnUnanticipatedValue)
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("Quarantine"), EddErrors.WarnUnanticipatedValue)
                End If
            Else
                RemoveError(e.Row, e.Row.Table.Columns("Quarantine"), EddErrors.WarnUnanticipatedValue)
            End If
        End With
    End Sub
    ' Analyst Name is not valid for the QC Type
    Private Sub ERR26(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal prefix As String)
        With e.Row
            ' The Analyst column name carries the prefix, unlike the fixed column names in the
            ' neighbouring checks. Both IsNull and the Columns lookup use prefix & "Analyst", so
            ' that column must exist for each prefix passed in.
            If Not .IsNull(prefix & "Analyst") OrElse .IsNull(prefix & "ClientMethodID") OrElse .IsNull("QCType") Then
                RemoveError(e.Row, e.Row.Table.Columns(prefix & "Analyst"), EddErrors.WarnUnanticipatedValue)
                Exit Sub
            End If
            Dim qcType As String = .Item("QCType").ToString.ToLower
            Dim method As String = .Item(prefix & "ClientMethodID").ToString.ToUpper
            If method = METHOD_ISM012 Then
                ' There is no "non-client_sample" exclusion here, so every QC type in the ISM01.2
                ' list is flagged when Analyst is empty. 8260B has no rule and is cleared.
                If _methodIsm012_SampleTypes.Contains(qcType) Then
                    AddError(e.Row, e.Row.Table.Columns(prefix & "Analyst"), EddErrors.WarnUnanticipatedValue)
                Else
                    RemoveError(e.Row, e.Row.Table.Columns(prefix & "Analyst"), EddErrors.WarnUnanticipatedValue)
                End If
            Else
                RemoveError(e.Row, e.Row.Table.Columns(prefix & "Analyst"), EddErrors.WarnUnanticipatedValue)
            End If
        End With
    End Sub
    ' Diluation Factor is invalid for the QC Type
    Private Sub ERR27(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal prefix As String)
        With e.Row
            ' The method is read through the prefix, but the checked column is always
            ' A_DilutionFactor, whatever prefix is passed.
            If Not .IsNull("A_DilutionFactor") OrElse .IsNull(prefix & "ClientMethodID") OrElse .IsNull("QCType") Then
                RemoveError(e.Row, e.Row.Table.Columns("A_DilutionFactor"), EddErrors.WarnUnanticipatedValue)
                Exit Sub
            End If
            Dim qcType As String = .Item("QCType").ToString.ToLower
            Dim method As String = .Item(prefix & "ClientMethodID").ToString.ToUpper
            If method = METHOD_ISM012 Then
                ' ISM01.2 flags listed types except "non-client_sample", the same rule as
                ' ProjectID in ERR22.
                If _methodIsm012_SampleTypes.Contains(qcType) AndAlso qcType <> "non-client_sample" Then
                    AddError(e.Row, e.Row.Table.Columns("A_DilutionFactor"), EddErrors.WarnUnanticipatedValue)
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("A_DilutionFactor"), EddErrors.WarnUnanticipatedValue)
                End If
            ElseIf method = METHOD_8260B Then
                ' 8260B flags every type in its list.
                If _method8260b_SampleTypes.Contains(qcType) Then
                    AddError(e.Row, e.Row.Table.Columns("A_DilutionFactor"), EddErrors.WarnUnanticipatedValue)
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("A_DilutionFactor"), EddErrors.WarnUnanticipatedValue)
                End If
            Else
                RemoveError(e.Row, e.Row.Table.Columns("A_DilutionFactor"), EddErrors.WarnUnanticipatedValue)
            End If
        End With
    End Sub
    'Instrument ID is invalid for the QC Type
    Private Sub ERR28(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal prefix As String)
        With e.Row
            ' Same structure as ERR27 on A_InstrumentID, except that the ISM01.2 branch has no
            ' "non-client_sample" exclusion.
            If Not .IsNull("A_InstrumentID") OrElse .IsNull(prefix & "ClientMethodID") OrElse .IsNull("QCType") Then
                RemoveError(e.Row, e.Row.Table.Columns("A_InstrumentID"), EddErrors.WarnUnanticipatedValue)
                Exit Sub
            End If
            Dim qcType As String = .Item("QCType").ToString.ToLower
            Dim method As String = .Item(prefix & "ClientMethodID").ToString.ToUpper
            If method = METHOD_ISM012 Then
                If _methodIsm012_SampleTypes.Contains(qcType) Then
                    AddError(e.Row, e.Row.Table.Columns("A_InstrumentID"), EddErrors.WarnUnanticipatedValue)
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("A_InstrumentID"), EddErrors.WarnUnanticipatedValue)
                End If
            ElseIf method = METHOD_8260B Then
                If _method8260b_SampleTypes.Contains(qcType) Then
                    AddError(e.Row, e.Row.Table.Columns("A_InstrumentID"), EddErrors.WarnUnanticipatedValue)
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("A_InstrumentID"), EddErrors.WarnUnanticipatedValue)
                End If
            Else
                RemoveError(e.Row, e.Row.Table.Columns("A_InstrumentID"), EddErrors.WarnUnanticipatedValue)
            End If
        End With
    End Sub
    ' Lab File ID is invalid for the QC Type
    Private Sub ERR29(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal prefix As String)
        With e.Row
            ' Only ISM01.2 has a rule for an empty A_LabFileID; every other method clears the
            ' warning.
            If Not .IsNull("A_LabFileID") OrElse .IsNull(prefix & "ClientMethodID") OrElse .IsNull("QCType") Then
                RemoveError(e.Row, e.Row.Table.Columns("A_LabFileID"), EddErrors.WarnUnanticipatedValue)
                Exit Sub
            End If
            Dim qcType As String = .Item("QCType").ToString.ToLower
            Dim method As String = .Item(prefix & "ClientMethodID").ToString.ToUpper
            If method = METHOD_ISM012 Then
                ' Every type in the ISM01.2 list is flagged, with no exclusion.
                If _methodIsm012_SampleTypes.Contains(qcType) Then
                    AddError(e.Row, e.Row.Table.Columns("A_LabFileID"), EddErrors.WarnUnanticipatedValue)
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("A_LabFileID"), EddErrors.WarnUnanticipatedValue)
                End If
            Else
                RemoveError(e.Row, e.Row.Table.Columns("A_LabFileID"), EddErrors.WarnUnanticipatedValue)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Flags an empty A_ResultBasis. For ISM01.2 the check uses a fixed set of four QC types
    ''' instead of _methodIsm012_SampleTypes. For 8260B it uses _method8260b_SampleTypes. A filled
    ''' basis or missing key columns clear the warning.
    ''' </summary>
    Private Sub ERR30(ByVal e As System.Data.DataColumnChangeEventArgs, ByVal prefix As String)
        With e.Row
            If Not .IsNull("A_ResultBasis") OrElse .IsNull(prefix & "ClientMethodID") OrElse .IsNull("QCType") Then
                RemoveError(e.Row, e.Row.Table.Columns("A_ResultBasis"), EddErrors.WarnUnanticipatedValue)
                Exit Sub
            End If
            Dim qcType As String = .Item("QCType").ToString.ToLower
            Dim method As String = .Item(prefix & "ClientMethodID").ToString.ToUpper
            If method = METHOD_ISM012 Then
                ' method_blank counts here, unlike the Preservative set in ERR21. Example:
                ' ISM01.2, QCType "Method_Blank" and no basis adds the warning.
                If qcType = "field_sample" OrElse qcType = "matrix_spike" OrElse qcType = "duplicate" OrElse qcType = "method_blank" Then
                    AddError(e.Row, e.Row.Table.Columns("A_ResultBasis"), EddErrors.WarnUnanticipatedValue)
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("A_ResultBasis"), EddErrors.WarnUnanticipatedValue)
                End If
            ElseIf method = METHOD_8260B Then
                ' 8260B relies on the list, not a fixed set.
                If _method8260b_SampleTypes.Contains(qcType) Then
                    AddError(e.Row, e.Row.Table.Columns("A_ResultBasis"), EddErrors.WarnUnanticipatedValue)
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("A_ResultBasis"), EddErrors.WarnUnanticipatedValue)
                End If
            Else
                RemoveError(e.Row, e.Row.Table.Columns("A_ResultBasis"), EddErrors.WarnUnanticipatedValue)
            End If
        End With
    End Sub
    ' Client Analyte Name should not be reported when QCType is equal to Method Blank
    Private Sub ERR31(ByVal e As System.Data.DataColumnChangeEventArgs)
        With e.Row
            ' This check takes no prefix and reads the unprefixed "ClientMethodID" column, so it
            ' sees only that column's method.
            If Not .IsNull("RR_ClientAnalyteName") OrElse .IsNull("ClientMethodID") OrElse .IsNull("QCType") Then
                RemoveError(e.Row, e.Row.Table.Columns("RR_ClientAnalyteName"), EddErrors.WarnUnanticipatedValue)
                Exit Sub
            End If
            Dim qcType As String = .Item("QCType").ToString.ToLower
            Dim method As String = .Item("ClientMethodID").ToString.ToUpper
            If method = METHOD_ISM012 Then
                ' ISM01.2 rows of listed types other than "non-client_sample" are flagged when
                ' RR_ClientAnalyteName is empty. 8260B and other methods are always cleared.
                If _methodIsm012_SampleTypes.Contains(qcType) AndAlso qcType <> "non-client_sample" Then
                    AddError(e.Row, e.Row.Table.Columns("RR_ClientAnalyteName"), EddErrors.WarnUnanticipatedValue)
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("RR_ClientAnalyteName"), EddErrors.WarnUnanticipatedValue)
                End If
            Else
                RemoveError(e.Row, e.Row.Table.Columns("RR_ClientAnalyteName"), EddErrors.WarnUnanticipatedValue)
            End If
        End With
    End Sub
    ' Remark (Client Specific): Client Quantitation Limit should not be reported when QCType is equal to Method Blank
    Private Sub ERR32(ByVal e As System.Data.DataColumnChangeEventArgs)
        With e.Row
            ' Same shape as ERR31, applied to RR_ClientQuantitationLimit and again using the
            ' unprefixed method column.
            If Not .IsNull("RR_ClientQuantitationLimit") OrElse .IsNull("ClientMethodID") OrElse .IsNull("QCType") Then
                RemoveError(e.Row, e.Row.Table.Columns("RR_ClientQuantitationLimit"), EddErrors.WarnUnanticipatedValue)
                Exit Sub
            End If
            Dim qcType As String = .Item("QCType").ToString.ToLower
            Dim method As String = .Item("ClientMethodID").ToString.ToUpper
            If method = METHOD_ISM012 Then
                ' Flagged under the same condition as ERR31: listed ISM01.2 type, not
                ' "non-client_sample", and an empty limit.
                If _methodIsm012_SampleTypes.Contains(qcType) AndAlso qcType <> "non-client_sample" Then
                    AddError(e.Row, e.Row.Table.Columns("RR_ClientQuantitationLimit"), EddErrors.WarnUnanticipatedValue)
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("RR_ClientQuantitationLimit"), EddErrors.WarnUnanticipatedValue)
                End If
            Else
                RemoveError(e.Row, e.Row.Table.Columns("RR_ClientQuantitationLimit"), EddErrors.WarnUnanticipatedValue)
            End If
        End With
    End Sub

    ' Detection Limit is not a valid value for the QC Type
    Private Sub ERR33(ByVal e As System.Data.DataColumnChangeEventArgs)
        With e.Row
            ' The detection limit is checked for both methods, again reading the unprefixed method
            ' column.
            If Not .IsNull("RR_DetectionLimit") OrElse .IsNull("ClientMethodID") OrElse .IsNull("QCType") Then
                RemoveError(e.Row, e.Row.Table.Columns("RR_DetectionLimit"), EddErrors.WarnUnanticipatedValue)
                Exit Sub
            End If
            Dim qcType As String = .Item("QCType").ToString.ToLower
            Dim method As String = .Item("ClientMethodID").ToString.ToUpper
            If method = METHOD_ISM012 Then
                ' ISM01.2 excludes "non-client_sample" even when it is listed. Example: QCType
                ' "field_sample" in the list with an empty limit adds the warning.
                If _methodIsm012_SampleTypes.Contains(qcType) AndAlso qcType <> "non-client_sample" Then
                    AddError(e.Row, e.Row.Table.Columns("RR_DetectionLimit"), EddErrors.WarnUnanticipatedValue)
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("RR_DetectionLimit"), EddErrors.WarnUnanticipatedValue)
                End If
            ElseIf method = METHOD_8260B Then
                ' 8260B flags any listed type without exclusion. An unlisted type such as one
                ' absent from the list clears the warning.
                If _method8260b_SampleTypes.Contains(qcType) Then
                    AddError(e.Row, e.Row.Table.Columns("RR_DetectionLimit"), EddErrors.WarnUnanticipatedValue)
                Else
                    RemoveError(e.Row, e.Row.Table.Columns("RR_DetectionLimit"), EddErrors.WarnUnanticipatedValue)
                End If
            Else
                RemoveError(e.Row, e.Row.Table.Columns("RR_DetectionLimit"), EddErrors.WarnUnanticipatedValue)
            End If
        End With
    End Sub
#End Region

End Class
