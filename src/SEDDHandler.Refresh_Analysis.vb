Imports EarthSoft.EDP
Imports LORSALIA.MiscFunctions
Imports LORSALIA.SEDDFunctions

Partial Public Class SEDDHandler
    Inherits EddCustomHandler

#Region "Handler Constants"


#End Region

#Region "Handler Functions"
#Region "Refresh Functions"

    ''' <summary>
    ''' Re-runs the edp's after-update handling on dependent cells of the same row, picked by the
    ''' key of the column that changed.
    ''' </summary>
    Private Sub Refresh_Analysis(ByVal sender As Object, ByVal e As Object, ByVal edp As Object, ByVal prefix As String)
        ' Keys are matched as literal names, so prefix must match the row's method and analyst
        ' columns; unlisted keys refresh nothing.
        Dim cur As Object = e.Cell.Column.Key
        Select Case cur
            ' "QCType" carries no prefix, so it triggers the same eight refreshes whatever prefix
            ' is passed.
            Case prefix + "ClientMethodID", "QCType"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_AliquotAmount"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item(prefix + "Analyst"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_AnalyzedAmount"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_DilutionFactor"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_HeatedPurge"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_InstrumentID"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_LabFileID"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_ResultBasis"))
            ' Each amount change refreshes only its own units cell.
            Case "A_AliquotAmount"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_AliquotAmountUnits"))
            Case "A_AnalysisType"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_OriginalLabAnalysisID"))
            Case "A_AnalyzedAmount"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_AnalyzedAmountUnits"))
        End Select
    End Sub

#End Region
#End Region

End Class
