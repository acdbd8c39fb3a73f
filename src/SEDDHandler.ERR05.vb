Imports EarthSoft.EDP

Partial Public Class SEDDHandler

    '5. If projectname is provided and projectid is not, then return error 66.

    Private Sub ERR05(ByVal e As DataColumnChangeEventArgs)
		With e.Row
			' Only a name without an ID is flagged. An ID alone, both, or neither clears any ERR66
			' left on ProjectID.
			If Not .IsNull("ProjectName") And .IsNull("ProjectID") Then
                AddError(e.Row, .Table.Columns("ProjectID"), EddErrors.ERR66)
            Else
                RemoveError(e.Row, .Table.Columns("ProjectID"), EddErrors.ERR66)
            End If
        End With
    End Sub
End Class
