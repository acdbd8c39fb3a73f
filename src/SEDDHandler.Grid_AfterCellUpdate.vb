Imports EarthSoft.EDP
Imports EarthSoft.Common


Partial Public Class SEDDHandler
   Inherits EddCustomHandler

#Region "Class Variables"
#End Region

#Region "Grid_AfterCellUpdate"
   ''' <summary>
   ''' Runs after each cell edit and passes sender, e and edp unchanged to the matching per-table
   ''' refresh routine, so each routine receives the same grid event objects.
   ''' </summary>
   Public Overrides Sub Grid_AfterCellUpdate(ByVal sender As Object, _
                                             ByVal e As Object, _
                                             ByVal edp As Object)
      Try

         ' Because e is typed Object, this member chain is late-bound: the edited row's list
         ' object is cast to DataRowView to reach its DataTable's name, and a missing member or
         ' failed cast throws into the Catch below.
         Select Case CType(e.cell.row.listObject, DataRowView).DataView.Table.TableName
            ' A table name with no matching Case falls through, and nothing is refreshed.
            Case "AnalysisAnalytes"
               AnalysisAnalytes_Refresh(sender, e, edp)
            Case "AnalysisAnalyteGroups"
               AnalysisAnalyteGroups_Refresh(sender, e, edp)
            Case "AnalysisGroupAnalytes"
               AnalysisGroupAnalytes_Refresh(sender, e, edp)
            Case "AnalysisGroupAnalyteGroups"
               AnalysisGroupAnalyteGroups_Refresh(sender, e, edp)
            Case "Header"
               Header_Refresh(sender, e, edp)
            Case "HandlingCharacteristics"
               HandlingCharacteristics_Refresh(sender, e, edp)
            Case "PrepPlusCleanCharacteristics"
               PrepPlusCleanCharacteristics_Refresh(sender, e, edp)
            Case "ReportedResults"
               ReportedResults_Refresh(sender, e, edp)
            Case "SamplePlusCharacteristics"
               SamplePlusCharacteristics_Refresh(sender, e, edp)
         End Select

      Catch objException As Exception

      End Try
   End Sub
#End Region

End Class
