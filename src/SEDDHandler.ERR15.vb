Imports EarthSoft.EDP

Partial Public Class SEDDHandler

	Private Sub ERR15(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
		With e.Row
			' LabReceiptDate is unprefixed and is flagged only when it is empty and both the
			' method ID and QCType are present.
			If .IsNull("LabReceiptDate") AndAlso (Not .IsNull(prefix & "ClientMethodID")) AndAlso (Not .IsNull("QCType")) Then
				Dim qcType = .Item("QCType").ToString.ToLower
				Dim methodID = .Item(prefix & "ClientMethodID").ToString.ToUpper()
				If (methodID = METHOD_ISM012) Then
					' The type sets match ERR12's CollectedDate rule: field_sample, matrix_spike
					' and duplicate for ISM01.2.
					If (qcType = "field_sample" OrElse qcType = "matrix_spike" OrElse qcType = "duplicate") Then
						AddError(e.Row, .Table.Columns("LabReceiptDate"), EddErrors.ERR66)
					Else
						RemoveError(e.Row, .Table.Columns("LabReceiptDate"), EddErrors.ERR66)
					End If
				ElseIf (methodID = METHOD_8260B) Then
					' 8260B also covers matrix_spike_duplicate. For example, an 8260B
					' matrix_spike_duplicate without a receipt date is flagged, but under ISM01.2
					' it clears.
					If (qcType = "field_sample" OrElse qcType = "matrix_spike" OrElse qcType = "matrix_spike_duplicate" OrElse qcType = "duplicate") Then
						AddError(e.Row, .Table.Columns("LabReceiptDate"), EddErrors.ERR66)
					Else
						RemoveError(e.Row, .Table.Columns("LabReceiptDate"), EddErrors.ERR66)
					End If
				Else
					' Other methods, or a missing ID or QCType, always clear ERR66.
					RemoveError(e.Row, .Table.Columns("LabReceiptDate"), EddErrors.ERR66)
				End If
			Else
				RemoveError(e.Row, .Table.Columns("LabReceiptDate"), EddErrors.ERR66)
			End If
		End With
	End Sub

End Class
