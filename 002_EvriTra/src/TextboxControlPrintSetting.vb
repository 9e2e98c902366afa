''' <summary>
''' Prints a TextBox either as one truncated block (TruncateToFit) or line by line across pages
''' (CreateNewPage). NewLogicalPage, also called by the constructor, resets the position to 0 and
''' takes a copy of the box's Lines. Each paged PrintOnPage measures the line height from "A", works
''' out lines per page with integer division, draws the next run of lines and moves the position
''' forward. HasMorePages stays true while lines remain. For example, 25 lines, a box 100 high and a
''' line height of 15 give 6 lines per page and 5 pages.
''' </summary>
Public Class TextboxControlPrintSetting
    Inherits ControlPrintSetting

    Private _TotalLines As Integer = 1
    Private _LinesPerPage As Integer = 1
    Private _CurrentLine As Integer = 1
    Private _Lines As String()

    Private ReadOnly Property TextBoxControl() As System.Windows.Forms.TextBox

        Get
            Return CType(Me.Control, System.Windows.Forms.TextBox)
        End Get

    End Property

    Public Overrides Sub NewLogicalPage()
        With Me.TextBoxControl
            Me._CurrentLine = 0
            Me._Lines = .Lines
            Me._TotalLines = Me._Lines.Length
        End With
    End Sub

    Public Overrides Sub PrintOnPage(ByVal Canvas As System.Drawing.Graphics)
        If Me.DataOverflowAction = DataOverflowActions.TruncateToFit Then
            MyBase.PrintOnPage(Canvas)
        Else
            MyBase.PrintBackground(Canvas)
            MyBase.PrintBorders(Canvas)
            Dim lineheight As Single = Canvas.MeasureString("A", Me.PrintFont, Me.BoundingRectangle.Width).Height
            Me._LinesPerPage = Me.BoundingRectangle.Height \ CInt(lineheight)
            With Me.BoundingRectangle
                Dim linerect As New System.Drawing.Rectangle(.Left, .Top, .Width, CInt(lineheight))
                For x As Integer = Me._CurrentLine + 1 To Me._CurrentLine + Me._LinesPerPage
                    If x > Me._TotalLines Then
                        Exit For
                    Else
                        Canvas.DrawString(Me._Lines(x - 1), Me.PrintFont, Me.ForegroundBrush, linerect)
                        linerect.Offset(0, CInt(lineheight))
                    End If
                Next
                Me._CurrentLine += Me._LinesPerPage
            End With
        End If
    End Sub

    Public Overrides ReadOnly Property HasMorePages() As Boolean
        Get
            If Me.DataOverflowAction = DataOverflowActions.TruncateToFit Then
                Return False
            Else
                Return Me._CurrentLine < Me._TotalLines
            End If
        End Get
    End Property

    Public Sub New(ByVal ctlIn As System.Windows.Forms.TextBox)
        MyBase.New(ctlIn)
        Me.NewLogicalPage()
    End Sub

End Class
