Imports EarthSoft.EDP

Partial Public Class SEDDHandler

	Private Sub ERR07(ByVal e As DataColumnChangeEventArgs, ByVal requiredColumn As String)
		With e.Row
			' A filled column, a null QCType or field_sample all clear ERR66. Any other QC type
			' with the column empty is flagged.
			If (Not .IsNull(requiredColumn)) OrElse (.IsNull("QCType") OrElse (.Item("QCType").ToString.ToLower = "field_sample")) Then
				RemoveError(e.Row, .Table.Columns(requiredColumn), EddErrors.ERR66)
			Else
				AddError(e.Row, .Table.Columns(requiredColumn), EddErrors.ERR66)
			End If
		End With
	End Sub

End Class
