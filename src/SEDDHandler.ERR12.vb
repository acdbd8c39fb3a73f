Imports EarthSoft.EDP

Partial Public Class SEDDHandler

	Private Sub ERR12(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
		With e.Row
			' CollectedDate is not prefixed, so whichever prefix is passed, the same column is
			' tested and flagged.
			If .IsNull("CollectedDate") AndAlso (Not .IsNull(prefix & "ClientMethodID")) AndAlso (Not .IsNull("QCType")) Then

				Dim qcType = .Item("QCType").ToString.ToLower
				Dim methodID = .Item(prefix & "ClientMethodID").ToString.ToUpper()
				If (methodID = METHOD_ISM012) Then
					' ISM01.2 needs a collection date only for field_sample, matrix_spike and
					' duplicate. Any other type clears.
					If (qcType = "field_sample" OrElse qcType = "matrix_spike" OrElse qcType = "duplicate") Then
						AddError(e.Row, .Table.Columns("CollectedDate"), EddErrors.ERR66)
					Else
						RemoveError(e.Row, .Table.Columns("CollectedDate"), EddErrors.ERR66)
					End If
				ElseIf (methodID = METHOD_8260B) Then
					' 8260B adds matrix_spike_duplicate to this set. An 8260B
					' matrix_spike_duplicate without CollectedDate gets ERR66, while the same row
					' under ISM01.2 is cleared.
					If (qcType = "field_sample" OrElse qcType = "matrix_spike" OrElse qcType = "matrix_spike_duplicate" OrElse qcType = "duplicate") Then
						AddError(e.Row, .Table.Columns("CollectedDate"), EddErrors.ERR66)
					Else
						RemoveError(e.Row, .Table.Columns("CollectedDate"), EddErrors.ERR66)
					End If
				Else
					RemoveError(e.Row, .Table.Columns("CollectedDate"), EddErrors.ERR66)
				End If
			Else
				RemoveError(e.Row, .Table.Columns("CollectedDate"), EddErrors.ERR66)
			End If
		End With
	End Sub

End Class
