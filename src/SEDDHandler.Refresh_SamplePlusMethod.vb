Imports EarthSoft.EDP

Partial Public Class SEDDHandler
    Inherits EarthSoft.EDP.EddCustomHandler

    ''' <summary>
    ''' Keeps a sample-and-method grid row consistent after one of its cells is edited. It reads the
    ''' edited column's key and passes each dependent cell in the same row back to
    ''' edp.AfterCellUpdate, so that cell's own update logic runs again. The prefix string is joined
    ''' to some column keys, so one routine serves grids whose method and lab columns carry
    ''' different leading names. Because sender, e and edp are typed Object, e.Cell and
    ''' AfterCellUpdate are bound late, at run time. A column key that matches no Case falls
    ''' through, and nothing is refreshed.
    ''' </summary>
    Private Sub Refresh_SamplePlusMethod(ByVal sender As Object, ByVal e As Object, ByVal edp As Object, ByVal prefix As String)
        'This handles how the Method changes based on choices in the SamplePlus control
        Select Case e.Cell.Column.Key
            ' The method key is matched with the prefix joined on, so with prefix "X" only
            ' "XClientMethodID" matches; "QCType" is matched as is. Either edit re-evaluates
            ' almost every column in the row, prefixed or not.
            Case prefix & "ClientMethodID", "QCType"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("ClientID"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item(prefix & "ClientMethodSource"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("ClientMethodType"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item(prefix & "ClientMethodVersion"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("CollectedDate"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("CustodyID"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("LabContract"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item(prefix & "LabName"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("LabReceiptDate"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("LabReportingBatch"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("LabSampleID"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("MatrixMedium"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("MethodBatch"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item(prefix & "MethodID"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("MethodLevel"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item(prefix & "MethodSource"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("MethodType"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item(prefix & "MethodVersion"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("OriginalClientSampleID"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("OriginalLabSampleID"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("Preservative"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("ProjectID"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("ProjectName"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("QCCategory"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("QCLinkage"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("Quarantine"))
            ' The remaining cases refresh only the few cells that depend on the edited one.
            Case "MatrixID"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("MatrixMedium"))
            ' OriginalClientSampleID and OriginalLabSampleID each refresh the other when edited.
            Case "OriginalClientSampleID"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("OriginalLabSampleID"))
            Case "OriginalLabSampleID"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("OriginalClientSampleID"))
            Case "ProjectName"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("ProjectID"))
            ' A QCCategory edit re-evaluates both original sample IDs and QCType.
            Case "QCCategory"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("OriginalClientSampleID"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("OriginalLabSampleID"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("QCType"))
            Case "ShippingBatch"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("CustodyID"))
        End Select
    End Sub
End Class
