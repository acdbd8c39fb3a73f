Imports System
Imports EarthSoft.EDP
Imports System.Data.SqlClient
Imports EarthSoft.Common.CustomAttributes

Partial Public Class SEDDHandler
    Inherits EddCustomHandler

#Region "Utility Functions"

    ''' <summary>
    ''' Runs the shared sample-plus-method refresh, then the analysis refresh, both with the "A_"
    ''' column prefix, in that order.
    ''' </summary>
    Private Sub AnalysisAnalyteGroups_Refresh(ByVal sender As Object, ByVal e As Object, ByVal edp As Object)

        Refresh_SamplePlusMethod(sender, e, edp, "A_")
        Refresh_Analysis(sender, e, edp, "A_")

    End Sub

    ''' <summary>
    ''' Same shared refresh as the analysis-group handler below, with an empty prefix, so column
    ''' keys are used unprefixed.
    ''' </summary>
    Private Sub AnalysisGroupAnalytes_Refresh(ByVal sender As Object, ByVal e As Object, ByVal edp As Object)

        Refresh_SamplePlusMethod(sender, e, edp, "")

    End Sub

    Private Sub AnalysisGroupAnalyteGroups_Refresh(ByVal sender As Object, ByVal e As Object, ByVal edp As Object)

        Refresh_SamplePlusMethod(sender, e, edp, "")

    End Sub

    ''' <summary>
    ''' An edit to an ID or name column passes the partner cell of that pair to edp.AfterCellUpdate;
    ''' other columns do nothing.
    ''' </summary>
    Private Sub Header_Refresh(ByVal sender As Object, ByVal e As Object, ByVal edp As Object)
        ' The parameters are typed Object, so Cell and Column are resolved by late binding at run
        ' time.
        Select Case e.Cell.Column.Key
            Case "ClientID"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("ClientName"))
            Case "ClientName"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("ClientID"))
            Case "LabID"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("LabName"))
            Case "LabName"
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("LabID"))
        End Select
    End Sub

    ''' <summary>
    ''' The "H_" shared refresh always runs first, whatever column changed; the Select then adds
    ''' column-specific follow-ups.
    ''' </summary>
    Private Sub HandlingCharacteristics_Refresh(ByVal sender As Object, ByVal e As Object, ByVal edp As Object)

        Refresh_SamplePlusMethod(sender, e, edp, "H_")

        Select Case e.Cell.Column.Key

            ' A change to either key passes three handling cells to edp.AfterCellUpdate.
            Case "H_ClientMethodID", "QCType"

                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("H_HandledDate"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("H_HandlingBatch"))
                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("H_InitialAmount"))

            Case "H_SampleAmount"

                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("H_SampleAmountUnits"))

            Case "QCLinkage"

                edp.AfterCellUpdate(sender, e.Cell.Row.Cells.Item("H_HandlingType"))

        End Select

    End Sub

#End Region

End Class
