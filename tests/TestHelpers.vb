''' <summary>Loads a deliverable the way the example does, adds rows and reads a cell's codes.</summary>
Module TestHelpers
    Function LoadXml(ByVal xml As String) As Host
        Dim file As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(file, xml)
        Dim host As New Host()
        host.Load(file)
        IO.File.Delete(file)
        Return host
    End Function

    ''' <summary>Adds a row to the host's table and sets its cells, given as Column=value, in order.</summary>
    Function AddRow(ByVal host As Host, ByVal table As String, ByVal ParamArray cells As String()) As DataRow
        Dim row As DataRow = host.Efd.Tables(table).NewRow()
        row.Table.Rows.Add(row)
        For Each cell As String In cells
            row(cell.Substring(0, cell.IndexOf("="c))) = cell.Substring(cell.IndexOf("="c) + 1)
        Next
        Return row
    End Function

    Function Codes(ByVal host As Host, ByVal row As DataRow, ByVal column As String) As IList(Of EddErrors)
        Return host.Handler.GetErrors(row, row.Table.Columns(column))
    End Function

    ''' <summary>The example's error lines without their texts: "Table row N Column: code".</summary>
    Function ErrorCells(ByVal host As Host) As List(Of String)
        Return host.ErrorLines().Select(Function(line) line.Substring(0, line.IndexOf(" - "))).ToList()
    End Function
End Module
