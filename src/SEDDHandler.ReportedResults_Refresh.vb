Imports System
Imports EarthSoft.EDP

Partial Public Class SEDDHandler
    Inherits EddCustomHandler


    ''' <summary>
    ''' Re-checks the dependent cells of one reported-results row after a cell in that row changes.
    ''' Refresh_SamplePlusMethod runs first, with an empty string, on every call whatever column
    ''' changed. The edited column's key then picks which cells in the same row are passed back to
    ''' edp.AfterCellUpdate, one at a time in a fixed order. All access to e, its cell and edp is
    ''' late-bound on Object, so a wrong member or column name only shows up at run time. Columns
    ''' with no case get only that first refresh.
    ''' </summary>
    Private Sub ReportedResults_Refresh(ByVal sender As Object, ByVal e As Object, ByVal edp As Object)

        ' Runs before the Select so that every edit gets it, even on columns with no case below.
        Refresh_SamplePlusMethod(sender, e, edp, String.Empty)

        Select Case e.Cell.Column.Key

            ' A change of method or QC type re-runs every analyte, limit, recovery, difference,
            ' retention and status cell of the row in turn; none of the units columns is in this
            ' list.
            Case "ClientMethodID", "QCType"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_AnalyteName"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_AnalyteNameContext"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_ClientAnalyteName"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_ClientQuantitationLimit"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_DetectionLimit"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_DetectionLimitType"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_ExpectedResult"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_LabResultStatus"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_PercentDifference"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_PercentDifferenceLimitHigh"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_PercentDifferenceLimitType"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_PercentRecovery"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_PercentRecoveryLimitHigh"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_PercentRecoveryLimitLow"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_PercentRecoveryLimitType"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_QuantitationLimit"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_QuantitationLimitType"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_ReportingLimit"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_ReportingLimitType"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_RetentionTime"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_RPD"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_RPDLimitHigh"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_RPDLimitType"))

            ' Each value column that has a matching units column re-runs only that units cell, so
            ' an edit to RR_DetectionLimit re-checks RR_DetectionLimitUnits.
            Case "RR_ClientQuantitationLimit"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_ClientQuantitationLimitUnits"))

            Case "RR_DetectionLimit"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_DetectionLimitUnits"))

            Case "RR_ExpectedResult"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_ExpectedResultUnits"))

            Case "RR_QuantitationLimit"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_QuantitationLimitUnits"))

            Case "RR_ReportingLimit"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_ReportingLimitUnits"))

            Case "RR_Result"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_ResultUnits"))

            ' A change of result type re-runs the result value and then the lab qualifiers, in
            ' that order.
            Case "RR_ResultType"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_Result"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_LabQualifiers"))

            Case "RR_RetentionTime"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("RR_RetentionTimeUnits"))

        End Select

    End Sub

End Class
