Imports EarthSoft.EDP
Imports EarthSoft.EDP.InformationManagement
Imports EarthSoft.EDP.ModificationManagement
Imports EarthSoft.EDP.EventManagement
Imports System


Partial Public Class SEDDHandler
    Inherits EddCustomHandler
    '////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
#Region "SamplePlusCharacteristics_Refresh"
    ''' <summary>
    ''' Handles a sample-characteristics refresh by forwarding sender, e and edp unchanged to
    ''' Refresh_SamplePlusMethod, so both refreshes share one code path and are never inspected
    ''' here.
    ''' </summary>
    Private Sub SamplePlusCharacteristics_Refresh(ByVal sender As Object, ByVal e As Object, ByVal edp As Object)
        ' The empty string fourth argument is the only difference from a direct call, so any
        ' change to Refresh_SamplePlusMethod also changes this refresh.
        Me.Refresh_SamplePlusMethod(sender, e, edp, String.Empty)
    End Sub
#End Region
    '////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

End Class
