Imports EarthSoft.EDP

Partial Public Class SEDDHandler

	Private Sub ERR14(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
		With e.Row
			' The prefix selects both the LabName column that is flagged and the ClientMethodID
			' column that picks the rule.
			If .IsNull(prefix & "LabName") AndAlso (Not .IsNull(prefix & "ClientMethodID")) AndAlso (Not .IsNull("QCType")) Then
				
				Dim qcType = .Item("QCType").ToString.ToLower
				Dim methodID = .Item(prefix & "ClientMethodID").ToString.ToUpper()
				If (methodID = METHOD_ISM012) Then
					' For ISM01.2, LabName is required for every type in
					' _methodIsm012_SampleTypes, with no exclusions.
					If _methodIsm012_SampleTypes.Contains(qcType) Then
						AddError(e.Row, .Table.Columns(prefix & "LabName"), EddErrors.ERR66)
					Else
						RemoveError(e.Row, .Table.Columns(prefix & "LabName"), EddErrors.ERR66)
					End If
				ElseIf (methodID = METHOD_8260B) Then
					' 8260B uses its own list. A type missing from the matching list clears, as
					' does any other method.
					If _method8260b_SampleTypes.Contains(qcType) Then
						AddError(e.Row, .Table.Columns(prefix & "LabName"), EddErrors.ERR66)
					Else
						RemoveError(e.Row, .Table.Columns(prefix & "LabName"), EddErrors.ERR66)
					End If
				Else
					RemoveError(e.Row, .Table.Columns(prefix & "LabName"), EddErrors.ERR66)
				End If
			Else
				RemoveError(e.Row, .Table.Columns(prefix & "LabName"), EddErrors.ERR66)
			End If
		End With
	End Sub

End Class
