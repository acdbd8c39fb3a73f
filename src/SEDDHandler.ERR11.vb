Imports EarthSoft.EDP

Partial Public Class SEDDHandler

	Private Sub ERR11(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
		With e.Row
			' A flag is possible only when the version is missing and both the method ID and
			' QCType are present. Every other case clears ERR66.
			If .IsNull(prefix & "ClientMethodVersion") AndAlso (Not .IsNull(prefix & "ClientMethodID")) AndAlso (Not .IsNull("QCType")) Then
				Dim qcType = .Item("QCType").ToString.ToLower
				Dim methodID = .Item(prefix & "ClientMethodID").ToString.ToUpper()
				If (methodID = METHOD_ISM012) Then
					' Only ISM01.2 requires a version, and only for listed types. An 8260B row
					' falls to the else branch and is cleared.
					If (_methodIsm012_SampleTypes.Contains(qcType)) Then
						AddError(e.Row, .Table.Columns(prefix & "ClientMethodVersion"), EddErrors.ERR66)
					Else
						RemoveError(e.Row, .Table.Columns(prefix & "ClientMethodVersion"), EddErrors.ERR66)
					End If
				Else
					RemoveError(e.Row, .Table.Columns(prefix & "ClientMethodVersion"), EddErrors.ERR66)
				End If
			Else
				RemoveError(e.Row, .Table.Columns(prefix & "ClientMethodVersion"), EddErrors.ERR66)
			End If
		End With
	End Sub

End Class
