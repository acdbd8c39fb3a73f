Imports EarthSoft.EDP

Partial Public Class SEDDHandler

	Private Sub ERR13(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
		With e.Row
			' LabContract is unprefixed and is flagged only when it is empty and both the method
			' ID and QCType are present.
			If .IsNull("LabContract") AndAlso (Not .IsNull(prefix & "ClientMethodID")) AndAlso (Not .IsNull("QCType")) Then
				
				Dim qcType = .Item("QCType").ToString.ToLower
				Dim methodID = .Item(prefix & "ClientMethodID").ToString.ToUpper()
				If (methodID = METHOD_ISM012) Then
					' non-client_sample is excluded explicitly. Even if the ISM01.2 list contains
					' it, such rows never need LabContract.
					If (_methodIsm012_SampleTypes.Contains(qcType) AndAlso qcType <> "non-client_sample") Then
						AddError(e.Row, .Table.Columns("LabContract"), EddErrors.ERR66)
					Else
						RemoveError(e.Row, .Table.Columns("LabContract"), EddErrors.ERR66)
					End If
				ElseIf (methodID = METHOD_8260B) Then
					' 8260B uses its own list with no exclusion, so every listed type requires
					' LabContract.
					If _method8260b_SampleTypes.Contains(qcType) Then
						AddError(e.Row, .Table.Columns("LabContract"), EddErrors.ERR66)
					Else
						RemoveError(e.Row, .Table.Columns("LabContract"), EddErrors.ERR66)
					End If
				Else
					' Other methods clear, dropping a flag left by an earlier method ID.
					RemoveError(e.Row, .Table.Columns("LabContract"), EddErrors.ERR66)
				End If
			Else
				RemoveError(e.Row, .Table.Columns("LabContract"), EddErrors.ERR66)
			End If
		End With
	End Sub

End Class
