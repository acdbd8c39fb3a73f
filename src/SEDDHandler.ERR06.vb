Imports EarthSoft.EDP

Partial Public Class SEDDHandler

    'QC data
	'  If QC_SampleType = "BSD" OR "MS" OR "MSD" OR "DUP"
    '  Then SampleType must be "QC" else error19
    Private Sub ERR06(ByVal e As DataColumnChangeEventArgs)
        With e.Row
			' Any non-null QCCategory on a row whose QCType is field_sample is flagged. A null
			' QCType turns into an empty string, which is not field_sample, so it clears.
			If (Not .IsNull("QCCategory") AndAlso .Item("QCType").ToString.ToLower = "field_sample") Then
				AddError(e.Row, .Table.Columns("QCType"), EddErrors.ERR19)
            Else
                RemoveError(e.Row, .Table.Columns("QCType"), EddErrors.ERR19)
            End If
        End With
    End Sub
End Class
