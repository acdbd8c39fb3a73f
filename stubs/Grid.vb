' Stand-in for the host program's data grid, which can't be had here: the cell, row, column and
' cell-event objects that the handler's Grid_AfterCellUpdate reads (late-bound).

Namespace Grid

    Public Class GridColumn
        ''' <summary>The name of the grid column's data column.</summary>
        Public ReadOnly Property Key As String

        Public Sub New(ByVal key As String)
            Me.Key = key
        End Sub
    End Class

    Public Class GridRow
        ''' <summary>The DataRowView that the grid row shows.</summary>
        Public ReadOnly Property ListObject As Object
        Public ReadOnly Property Cells As GridCellsCollection

        Public Sub New(ByVal view As DataRowView)
            ListObject = view
            Cells = New GridCellsCollection(Me)
        End Sub
    End Class

    Public Class GridCellsCollection
        Private ReadOnly row As GridRow

        Public Sub New(ByVal row As GridRow)
            Me.row = row
        End Sub

        ''' <summary>The row's cell of the named column; a name the row does not hold throws.</summary>
        Default Public ReadOnly Property Item(ByVal key As String) As GridCell
            Get
                If Not CType(row.ListObject, DataRowView).Row.Table.Columns.Contains(key) Then Throw New ArgumentException("No column " & key)
                Return New GridCell(row, New GridColumn(key))
            End Get
        End Property
    End Class

    Public Class GridCell
        Public ReadOnly Property Row As GridRow
        Public ReadOnly Property Column As GridColumn

        Public Sub New(ByVal row As GridRow, ByVal column As GridColumn)
            Me.Row = row
            Me.Column = column
        End Sub
    End Class

    Public Class CellEventArgs
        Inherits EventArgs

        Public ReadOnly Property Cell As GridCell

        Public Sub New(ByVal cell As GridCell)
            Me.Cell = cell
        End Sub
    End Class

End Namespace
