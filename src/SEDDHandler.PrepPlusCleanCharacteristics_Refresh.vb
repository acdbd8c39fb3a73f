Imports EarthSoft.EDP
Imports edp = EarthSoft.EDP
Imports System
Imports EarthSoft.Common
Imports EarthSoft.Common.DateTimeUtilities
Imports EarthSoft.Common.Collections
Imports System.Data.OleDb


Partial Public Class SEDDHandler
    Inherits EarthSoft.EDP.EddCustomHandler

    ''' <summary>
    ''' Refreshes shared sample, method and analysis values for a changed cell in an "A_PPC_" row,
    ''' then passes dependent cells from that same row to edp.AfterCellUpdate according to the
    ''' changed column's key.
    ''' </summary>
    Private Sub PrepPlusCleanCharacteristics_Refresh(ByVal sender As Object, ByVal e As Object, ByVal edp As Object)

        ' The prefix tells the shared helpers which column set to update.
        Refresh_SamplePlusMethod(sender, e, edp, "A_PPC_")
        Refresh_Analysis(sender, e, edp, "A_PPC_")

        ' Inside this method, edp is the parameter, not the imported alias; e and edp are typed as
        ' Object, so these calls bind late, and a key with no matching Case triggers no rechecks.
        Select Case e.Cell.Column.Key
            Case "A_PPC_ClientMethodID", "QCType"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_PPC_FinalAmount"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_PPC_InitialAmount"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_PPC_PreparationPlusCleanupType"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_PPC_PreparationType"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_PPC_PreparedDate"))
            ' Each amount or limit change re-checks only its own units cell.
            Case "A_PPC_AliquotAmount"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_PPC_AliquotAmountUnits"))
            Case "A_PPC_DetectionLimit"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_PPC_DetectionLimitUnits"))
            Case "A_PPC_InitialAmount"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_PPC_InitialAmountUnits"))
            Case "A_PPC_FinalAmount"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("A_PPC_FinalAmountUnits"))
        End Select
    End Sub
End Class
