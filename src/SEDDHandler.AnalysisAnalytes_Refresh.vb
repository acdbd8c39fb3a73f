Imports EarthSoft.EDP

Partial Public Class SEDDHandler
    Inherits EddCustomHandler


#Region "EDP Analysis form"
    ''' <summary>
    ''' Handler for a cell change on the analysis grid; sender, e and edp are typed as Object, so
    ''' e.Cell and edp.AfterCellUpdate are resolved at run time and a missing member fails only when
    ''' reached.
    ''' </summary>
    Private Sub AnalysisAnalytes_Refresh(ByVal sender As Object, ByVal e As Object, ByVal edp As Object)
        ' Both refreshes run on every cell change, whatever the column, and before the Select, so
        ' the dependent updates below work on refreshed data.
        Refresh_SamplePlusMethod(sender, e, edp, "A_")
        Refresh_Analysis(sender, e, edp, "A_")
        'Go through the populated analyte table and fill in custom data as appropriate
        Select Case e.Cell.Column.Key
            ' A change to either key re-runs AfterCellUpdate on fourteen cells of the same row,
            ' one at a time in the order listed.
            Case "A_ClientMethodID", "QCType"
                'Tell the EDP to update everything else in the table now that this changed
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_AnalyteName"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_AnalyteNameContext"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_ClientAnalyteName"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_DetectionLimitType"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_ExpectedResult"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_LotNumber"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_PeakID"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_PercentRecovery"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_PercentRecoveryLimitHigh"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_PercentRecoveryLimitLow"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_PercentRecoveryLimitType"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_QuantitationLimit"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_QuantitationLimitType"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_StandardSource"))
            ' Each single-cell case pairs a value with its units, e.g. editing A_A_DetectionLimit
            ' re-runs only A_A_DetectionLimitUnits; columns matching no case get just the two
            ' refreshes.
            Case "A_A_DetectionLimit"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_DetectionLimitUnits"))
            Case "A_A_ExpectedResult"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_ExpectedResultUnits"))
            Case "A_A_QuantitationLimit"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_QuantitationLimitUnits"))
            Case "A_A_Result"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_ResultUnits"))
            ' A result-type change re-runs both the result and its lab qualifiers.
            Case "A_A_ResultType"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_Result"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells("A_A_LabQualifiers"))
        End Select
    End Sub

#End Region

End Class
