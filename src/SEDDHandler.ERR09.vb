Imports EarthSoft.EDP

Partial Public Class SEDDHandler

	''' <summary>
	''' Here the flagged column is the value under test, because ClientMethodSource must equal
	''' USEPA_CLP for listed ISM01.2 QC types.
	''' </summary>
	Private Sub ERR09(ByVal e As DataColumnChangeEventArgs, ByVal prefix As String)
        With e.Row
            ' The test ignores case through ToUpper. A null source becomes an empty string, which
            ' is not USEPA_CLP, so a missing source is flagged just like a wrong one.
            If (.Item(prefix & "ClientMethodSource").ToString.ToUpper() <> "USEPA_CLP") AndAlso _
                (Not .IsNull(prefix & "ClientMethodID")) AndAlso (Not .IsNull("QCType")) Then
				Dim qcType = .Item("QCType").ToString.ToLower
				Dim methodID = .Item(prefix & "ClientMethodID").ToString.ToUpper()
				If (methodID = METHOD_ISM012) Then
					If (_methodIsm012_SampleTypes.Contains(qcType)) Then
                        AddError(e.Row, .Table.Columns(prefix & "ClientMethodSource"), EddErrors.ERR01)
                    Else
                        RemoveError(e.Row, .Table.Columns(prefix & "ClientMethodSource"), EddErrors.ERR01)
                    End If
                Else
                    ' Any method other than ISM01.2 is never checked, and clearing here drops a
                    ' flag left from an earlier method ID.
                    RemoveError(e.Row, .Table.Columns(prefix & "ClientMethodSource"), EddErrors.ERR01)
                End If
            Else
                RemoveError(e.Row, .Table.Columns(prefix & "ClientMethodSource"), EddErrors.ERR01)
            End If
        End With
    End Sub

End Class
