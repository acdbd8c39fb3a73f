Imports EarthSoft.EDP

Partial Public Class SEDDHandler

	Private Sub ERR08(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
		With e.Row
			' Without ClientMethodID or QCType there is nothing to test, so ERR66 on ClientID is
			' cleared.
			If .IsNull("ClientID") AndAlso (Not .IsNull(prefix & "ClientMethodID")) AndAlso (Not .IsNull("QCType")) Then
				Dim qcType = .Item("QCType").ToString.ToLower
				Dim methodID = .Item(prefix & "ClientMethodID").ToString.ToUpper()
				If (methodID = METHOD_ISM012) Then
					' Only ISM01.2 requires ClientID, and only for these three types. For example,
					' QCType "Duplicate" lower-cases to duplicate and is flagged.
					If (qcType = "field_sample" OrElse qcType = "matrix_spike" OrElse qcType = "duplicate") Then
						AddError(e.Row, .Table.Columns("ClientID"), EddErrors.ERR66)
					Else
						RemoveError(e.Row, .Table.Columns("ClientID"), EddErrors.ERR66)
					End If
				Else
					RemoveError(e.Row, .Table.Columns("ClientID"), EddErrors.ERR66)
				End If
			Else
				RemoveError(e.Row, .Table.Columns("ClientID"), EddErrors.ERR66)
			End If
		End With
	End Sub

End Class
