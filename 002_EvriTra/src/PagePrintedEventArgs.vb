''' <summary>
''' Passed with PagePrinted after each physical page. Setting Cancel ends the job after this page.
''' </summary>
Public Class PagePrintedEventArgs
    Inherits EventArgs

    Private _LogicalPageNumber As Integer
    Private _PhysicalPageNumber As Integer
    ''' <summary>
    ''' Starts False, so a PagePrinted handler that never touches Cancel lets printing carry on.
    ''' </summary>
    Private _Cancel As Boolean = False

    Public ReadOnly Property LogicalPageNumber() As Integer
        Get
            Return Me._LogicalPageNumber
        End Get
    End Property

    Public ReadOnly Property PhysicalPageNumber() As Integer
        Get
            Return Me._PhysicalPageNumber
        End Get
    End Property

    Public Property Cancel() As Boolean
        Get
            Return Me._Cancel
        End Get
        Set(ByVal value As Boolean)
            Me._Cancel = value
        End Set
    End Property

    ''' <summary>
    ''' Both page numbers are fixed here, and the read-only properties give handlers no way to
    ''' change them.
    ''' </summary>
    Public Sub New(ByVal logicalPageNumber As Integer, ByVal physicalPageNumber As Integer)
        Me._LogicalPageNumber = logicalPageNumber
        Me._PhysicalPageNumber = physicalPageNumber
    End Sub

End Class
