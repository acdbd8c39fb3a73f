' Stand-in for the host program's library (EarthSoft.EDP), which can't be had here: a table of
' the format definition.
Namespace EarthSoft.EDP

    Public Class EddTable
        Inherits System.Data.DataTable

        ''' <summary>Raised by the host once all of the table's rows are loaded.</summary>
        Public Event AfterDataLoad(ByVal table As EddTable)

        Public Sub New(ByVal tableName As String)
            MyBase.New(tableName)
        End Sub

        Public Sub OnAfterDataLoad()
            RaiseEvent AfterDataLoad(Me)
        End Sub

        ''' <summary>Raises ColumnChanged for one cell with its current value, so its checks run again.</summary>
        Public Overloads Sub OnColumnChanged(ByVal row As System.Data.DataRow, ByVal column As System.Data.DataColumn)
            MyBase.OnColumnChanged(New System.Data.DataColumnChangeEventArgs(row, column, row(column)))
        End Sub
    End Class

End Namespace
