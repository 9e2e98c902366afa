''' <summary>
''' The cell formats of a grid, one per column, in column order.
''' </summary>
Public Class GridColumnFormatCollection
    Inherits List(Of CellFormat)

End Class
