Imports EarthSoft.EDP

Partial Public Class SEDDHandler

	Private Sub ERR10(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
		With e.Row
			'using the QC sample type rule by method based on templates
			If (Not .IsNull(prefix & "ClientMethodID")) AndAlso (Not .IsNull("QCType")) Then
				Dim qcType = .Item("QCType").ToString.ToLower
				Dim methodID = .Item(prefix & "ClientMethodID").ToString.ToUpper()
				If (methodID = METHOD_ISM012) Then
					' ERR15 comes only from the 8260B branch, so it is cleared first in case the
					' method ID was 8260B before this change.
					RemoveError(e.Row, .Table.Columns("ClientMethodType"), EddErrors.ERR15)
					' For ISM01.2 the type is simply required (ERR66), and its value is not
					' checked.
					If (.IsNull("ClientMethodType") AndAlso _methodIsm012_SampleTypes.Contains(qcType)) Then
						AddError(e.Row, .Table.Columns("ClientMethodType"), EddErrors.ERR66)
					Else
						RemoveError(e.Row, .Table.Columns("ClientMethodType"), EddErrors.ERR66)
					End If
				ElseIf (methodID = METHOD_8260B) Then
					' ERR66 comes only from the ISM01.2 branch, so it is cleared here for the same
					' reason.
					RemoveError(e.Row, .Table.Columns("ClientMethodType"), EddErrors.ERR66)
					' For 8260B the value must equal gcms_internal_standard in any case. A null
					' type becomes an empty string and gets ERR15, not ERR66.
					If (_method8260b_SampleTypes.Contains(qcType) AndAlso .Item("ClientMethodType").ToString.ToLower <> "gcms_internal_standard") Then
						AddError(e.Row, .Table.Columns("ClientMethodType"), EddErrors.ERR15)
					Else
						RemoveError(e.Row, .Table.Columns("ClientMethodType"), EddErrors.ERR15)
					End If
				Else
					' Any other method clears both codes, so no stale flag survives.
					RemoveError(e.Row, .Table.Columns("ClientMethodType"), EddErrors.ERR66)
					RemoveError(e.Row, .Table.Columns("ClientMethodType"), EddErrors.ERR15)
				End If
			Else
				RemoveError(e.Row, .Table.Columns("ClientMethodType"), EddErrors.ERR66)
				RemoveError(e.Row, .Table.Columns("ClientMethodType"), EddErrors.ERR15)
			End If
		End With
	End Sub

End Class
