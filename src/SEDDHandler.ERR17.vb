Imports EarthSoft.EDP

Partial Public Class SEDDHandler

	Private Sub ERR17(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
		With e.Row
			If (Not .IsNull(prefix & "ClientMethodID")) AndAlso (Not .IsNull("QCType")) Then
                Dim qcType = .Item("QCType").ToString.ToLower
                ' MethodLevel is read with no null test. DBNull becomes an empty string, which
                ' matches no allowed level, so a missing level is flagged as invalid.
                Dim level = .Item("MethodLevel").ToString.ToLower
				Dim methodID = .Item(prefix & "ClientMethodID").ToString.ToUpper()
				If (methodID = METHOD_ISM012) Then
					' For ISM01.2, these five QC types must have the level low or medium. high is
					' rejected here even though 8260B accepts it.
					If (qcType = "field_sample" OrElse qcType = "matrix_spike" OrElse qcType = "duplicate") OrElse _
						(qcType = "post_digestion_spike") OrElse (qcType = "serial_dilution") Then
						If (level = "low" OrElse level = "medium") Then
							RemoveError(e.Row, .Table.Columns("MethodLevel"), EddErrors.ERR02)
						Else
							AddError(e.Row, .Table.Columns("MethodLevel"), EddErrors.ERR02)
						End If
					Else
						' ISM01.2 types outside the five are not checked at all.
						RemoveError(e.Row, .Table.Columns("MethodLevel"), EddErrors.ERR02)
					End If
				ElseIf (methodID = METHOD_8260B) Then
					' For 8260B the test is inverted: unlisted types always pass, and listed types
					' pass with low, medium or high. For example, "High" lower-cases to high and
					' clears.
					If (Not _method8260b_SampleTypes.Contains(qcType) OrElse (level = "low" OrElse level = "medium" OrElse level = "high")) Then
						RemoveError(e.Row, .Table.Columns("MethodLevel"), EddErrors.ERR02)
					Else
						AddError(e.Row, .Table.Columns("MethodLevel"), EddErrors.ERR02)
					End If
				Else
					RemoveError(e.Row, .Table.Columns("MethodLevel"), EddErrors.ERR02)
				End If
			Else
				RemoveError(e.Row, .Table.Columns("MethodLevel"), EddErrors.ERR02)
			End If
        End With
	End Sub

End Class
