Imports EarthSoft.EDP

Partial Public Class SEDDHandler

	Private Sub ERR18(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
		With e.Row
			' The method ID comes from the prefixed column, but the unprefixed MethodSource is
			' both read and flagged.
			If (Not .IsNull(prefix & "ClientMethodID")) AndAlso (Not .IsNull("QCType")) Then
                Dim qcType = .Item("QCType").ToString.ToLower
				Dim methodID = .Item(prefix & "ClientMethodID").ToString.ToUpper()
				If (methodID = METHOD_ISM012) Then
					' A null MethodSource becomes an empty string and fails the USEPA_CLP test, so
					' it is flagged too. Only listed ISM01.2 types are checked.
					If (.Item("MethodSource").ToString.ToUpper <> "USEPA_CLP") AndAlso (_methodIsm012_SampleTypes.Contains(qcType)) Then
						AddError(e.Row, .Table.Columns("MethodSource"), EddErrors.ERR01)
					Else
						RemoveError(e.Row, .Table.Columns("MethodSource"), EddErrors.ERR01)
					End If
				Else
					' Every other method clears ERR01, so switching the method ID removes the
					' flag.
					RemoveError(e.Row, .Table.Columns("MethodSource"), EddErrors.ERR01)
				End If
			Else
				RemoveError(e.Row, .Table.Columns("MethodSource"), EddErrors.ERR01)
			End If
		End With
	End Sub

End Class
