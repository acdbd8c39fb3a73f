Imports EarthSoft.EDP

Partial Public Class SEDDHandler
	Inherits EddCustomHandler

    'QC data
	' Show OriginalLabSampleID as required to have value if the QCCategory is blank_spike_duplicate.
	Private Sub ERR04(ByVal e As DataColumnChangeEventArgs)
        With e.Row
			If Not .IsNull("QCCategory") Then
				If .Item("QCCategory").ToString.ToLower = "blank_spike_duplicate" Then
					' ERR18 is raised when neither original ID is given and again when both are,
					' so exactly one must be filled.
					If .IsNull("OriginalLabSampleID") And .IsNull("OriginalClientSampleID") Then
						AddError(e.Row, .Table.Columns("OriginalLabSampleID"), EddErrors.ERR18)
					ElseIf Not .IsNull("OriginalClientSampleID") And Not .IsNull("OriginalLabSampleID") Then
						AddError(e.Row, .Table.Columns("OriginalLabSampleID"), EddErrors.ERR18)
					Else
						RemoveError(e.Row, .Table.Columns("OriginalLabSampleID"), EddErrors.ERR18)
					End If
				Else
					' Every non-flagging path clears ERR18, so a flag set by an earlier edit is
					' withdrawn.
					RemoveError(e.Row, .Table.Columns("OriginalLabSampleID"), EddErrors.ERR18)
				End If
			Else
				RemoveError(e.Row, .Table.Columns("OriginalLabSampleID"), EddErrors.ERR18)
			End If
        End With
    End Sub
	

End Class
