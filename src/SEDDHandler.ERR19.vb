Imports EarthSoft.EDP

Partial Public Class SEDDHandler

	Private Sub ERR19(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
		With e.Row
			' MethodType is unprefixed. It is flagged only when it is empty and both the method ID
			' and QCType are present.
			If .IsNull("MethodType") AndAlso (Not .IsNull(prefix & "ClientMethodID")) AndAlso (Not .IsNull("QCType")) Then
				
				Dim qcType = .Item("QCType").ToString.ToLower
				Dim methodID = .Item(prefix & "ClientMethodID").ToString.ToUpper()
				If (methodID = METHOD_ISM012) Then
					' Only ISM01.2 requires MethodType, for listed types. 8260B rows, like any
					' other method, always clear.
					If _methodIsm012_SampleTypes.Contains(qcType) Then
						AddError(e.Row, .Table.Columns("MethodType"), EddErrors.ERR66)
					Else
						RemoveError(e.Row, .Table.Columns("MethodType"), EddErrors.ERR66)
					End If
				Else
					RemoveError(e.Row, .Table.Columns("MethodType"), EddErrors.ERR66)
				End If
			Else
				RemoveError(e.Row, .Table.Columns("MethodType"), EddErrors.ERR66)
			End If
		End With
	End Sub

End Class
