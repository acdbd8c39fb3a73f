Imports EarthSoft.EDP

Partial Public Class SEDDHandler

	Private Sub ERR20(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
		With e.Row
			' OriginalClientSampleID is unprefixed and is flagged only when it is empty and both
			' the method ID and QCType are present.
			If .IsNull("OriginalClientSampleID") AndAlso (Not .IsNull(prefix & "ClientMethodID")) AndAlso (Not .IsNull("QCType")) Then

				Dim qcType = .Item("QCType").ToString.ToLower
				Dim methodID = .Item(prefix & "ClientMethodID").ToString.ToUpper()
				If (methodID = METHOD_ISM012) Then
					' field_sample is not in this set, so a field sample never needs an original
					' ID. ISM01.2 also requires one for post_digestion_spike and serial_dilution.
					If (qcType = "matrix_spike" OrElse qcType = "duplicate") OrElse (qcType = "post_digestion_spike") OrElse (qcType = "serial_dilution") Then
						AddError(e.Row, .Table.Columns("OriginalClientSampleID"), EddErrors.ERR66)
					Else
						RemoveError(e.Row, .Table.Columns("OriginalClientSampleID"), EddErrors.ERR66)
					End If
				ElseIf (methodID = METHOD_8260B) Then
					' 8260B swaps those two for matrix_spike_duplicate. For example,
					' serial_dilution without an original ID is flagged under ISM01.2 but cleared
					' under 8260B.
					If (qcType = "matrix_spike" OrElse qcType = "duplicate" OrElse qcType = "matrix_spike_duplicate") Then
						AddError(e.Row, .Table.Columns("OriginalClientSampleID"), EddErrors.ERR66)
					Else
						RemoveError(e.Row, .Table.Columns("OriginalClientSampleID"), EddErrors.ERR66)
					End If
				Else
					' Other methods always clear, so a flag from an earlier method ID is removed.
					RemoveError(e.Row, .Table.Columns("OriginalClientSampleID"), EddErrors.ERR66)
				End If
			Else
				RemoveError(e.Row, .Table.Columns("OriginalClientSampleID"), EddErrors.ERR66)
			End If
		End With
	End Sub

End Class
