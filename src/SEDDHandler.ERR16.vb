Imports EarthSoft.EDP

Partial Public Class SEDDHandler

	Private Sub ERR16(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
		With e.Row
			' LabReportingBatch is unprefixed and is flagged only when it is empty and both the
			' method ID and QCType are present.
			If .IsNull("LabReportingBatch") AndAlso (Not .IsNull(prefix & "ClientMethodID")) AndAlso (Not .IsNull("QCType")) Then
				
				Dim qcType = .Item("QCType").ToString.ToLower
				Dim methodID = .Item(prefix & "ClientMethodID").ToString.ToUpper()
				If (methodID = METHOD_ISM012) Then
					' ISM01.2 requires a batch for every type in _methodIsm012_SampleTypes.
					If _methodIsm012_SampleTypes.Contains(qcType) Then
						AddError(e.Row, .Table.Columns("LabReportingBatch"), EddErrors.ERR66)
					Else
						RemoveError(e.Row, .Table.Columns("LabReportingBatch"), EddErrors.ERR66)
					End If
				ElseIf (methodID = METHOD_8260B) Then
					' 8260B requires it for every type in _method8260b_SampleTypes. A type in
					' neither list, or any other method, clears ERR66, so an earlier flag is
					' dropped.
					If _method8260b_SampleTypes.Contains(qcType) Then
						AddError(e.Row, .Table.Columns("LabReportingBatch"), EddErrors.ERR66)
					Else
						RemoveError(e.Row, .Table.Columns("LabReportingBatch"), EddErrors.ERR66)
					End If
				Else
					RemoveError(e.Row, .Table.Columns("LabReportingBatch"), EddErrors.ERR66)
				End If
			Else
				RemoveError(e.Row, .Table.Columns("LabReportingBatch"), EddErrors.ERR66)
			End If
		End With
	End Sub

End Class
