''' <summary>
''' Builds the default column formats of a grid, one per column, from the styles of its columns.
''' </summary>
Friend Class DataGridUtilities

    ''' <summary>
    ''' Takes each column's font, colours and alignment from the style its cells inherit, with the
    ''' grid's font where that style has none. NotSet keeps CellFormat's top and left alignment.
    ''' </summary>
    Public Shared Function GetDefaultColumnFormats(ByVal grid As DataGridView) As GridColumnFormatCollection
        Dim formats As New GridColumnFormatCollection
        For Each column As DataGridViewColumn In grid.Columns
            Dim format As New CellFormat
            With column.InheritedStyle
                format.Font = If(.Font, grid.Font)
                format.ForeColour = .ForeColor
                format.BackColour = .BackColor
                Select Case .Alignment
                    Case DataGridViewContentAlignment.TopLeft, DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.TopRight
                        format.VerticalAlignment = ControlPrintSetting.VerticalAlignments.Top
                    Case DataGridViewContentAlignment.MiddleLeft, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.MiddleRight
                        format.VerticalAlignment = ControlPrintSetting.VerticalAlignments.Centre
                    Case DataGridViewContentAlignment.BottomLeft, DataGridViewContentAlignment.BottomCenter, DataGridViewContentAlignment.BottomRight
                        format.VerticalAlignment = ControlPrintSetting.VerticalAlignments.Bottom
                End Select
                Select Case .Alignment
                    Case DataGridViewContentAlignment.TopLeft, DataGridViewContentAlignment.MiddleLeft, DataGridViewContentAlignment.BottomLeft
                        format.HorizontalAlignment = ControlPrintSetting.HorizontalAlignments.Left
                    Case DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.BottomCenter
                        format.HorizontalAlignment = ControlPrintSetting.HorizontalAlignments.Centre
                    Case DataGridViewContentAlignment.TopRight, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.BottomRight
                        format.HorizontalAlignment = ControlPrintSetting.HorizontalAlignments.Right
                End Select
            End With
            formats.Add(format)
        Next
        Return formats
    End Function

    ''' <summary>
    ''' Reads the column styles of the grid's first table style, with the grid's font and that
    ''' table style's colours. A grid without a table style gives an empty collection.
    ''' </summary>
    Public Shared Function GetDefaultColumnFormats(ByVal grid As DataGrid) As GridColumnFormatCollection
        Dim formats As New GridColumnFormatCollection
        If grid.TableStyles.Count > 0 Then
            Dim tableStyle As DataGridTableStyle = grid.TableStyles(0)
            For Each column As DataGridColumnStyle In tableStyle.GridColumnStyles
                Dim format As New CellFormat
                format.Font = grid.Font
                format.ForeColour = tableStyle.ForeColor
                format.BackColour = tableStyle.BackColor
                Select Case column.Alignment
                    Case System.Windows.Forms.HorizontalAlignment.Left
                        format.HorizontalAlignment = ControlPrintSetting.HorizontalAlignments.Left
                    Case System.Windows.Forms.HorizontalAlignment.Center
                        format.HorizontalAlignment = ControlPrintSetting.HorizontalAlignments.Centre
                    Case System.Windows.Forms.HorizontalAlignment.Right
                        format.HorizontalAlignment = ControlPrintSetting.HorizontalAlignments.Right
                End Select
                formats.Add(format)
            Next
        End If
        Return formats
    End Function

End Class
