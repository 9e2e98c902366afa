''' <summary>
''' Holds the drawing state for one printed control: its rectangle, font, four border pens,
''' alignments, colours, trimming, stretch flag, print flag and print method. ControlPrintSetting
''' forwards its properties here. The defaults are text printing, transparent pens and colours, and
''' Top/Left alignment, so nothing shows until these are set. PrintBackground fills the rectangle
''' with a brush it creates and disposes on each call. PrintBorders draws each edge as a separate
''' line, so every side can take its own pen and a side is hidden by leaving its pen transparent.
''' </summary>
Friend Class PrintSetting

    Private _Print As Boolean
    Private _PrintMethod As ControlPrintSetting.ControlPrintMethods = ControlPrintSetting.ControlPrintMethods.PrintAsText
    Private _BoundingRectangle As Rectangle
    Private _PrintFont As Font

    Private _TopBorder As Pen = Pens.Transparent
    Private _BottomBorder As Pen = Pens.Transparent
    Private _LeftBorder As Pen = Pens.Transparent
    Private _RightBorder As Pen = Pens.Transparent
    Private _VerticalAlignment As ControlPrintSetting.VerticalAlignments = ControlPrintSetting.VerticalAlignments.Top
    Private _HorizontalAlignment As ControlPrintSetting.HorizontalAlignments = ControlPrintSetting.HorizontalAlignments.Left
    Private _BackColour As Color = Color.Transparent
    Private _ForeColour As Color = Color.Transparent
    Private _Trimming As StringTrimming = StringTrimming.None

    Private _BackgroundPicture As Image
    Private _Stretch As Boolean

    Public Property Print() As Boolean
        Get
            Return Me._Print
        End Get
        Set(ByVal value As Boolean)
            Me._Print = value
        End Set
    End Property

    Public Property PrintMethod() As ControlPrintSetting.ControlPrintMethods
        Get
            Return Me._PrintMethod
        End Get
        Set(ByVal value As ControlPrintSetting.ControlPrintMethods)
            Me._PrintMethod = value
        End Set
    End Property

    Public Property BoundingRectangle() As Rectangle
        Get
            Return Me._BoundingRectangle
        End Get
        Set(ByVal value As Rectangle)
            Me._BoundingRectangle = value
        End Set
    End Property

    Public Property PrintFont() As Font
        Get
            Return Me._PrintFont
        End Get
        Set(ByVal value As Font)
            Me._PrintFont = value
        End Set
    End Property

    Public Property TopBorder() As Pen
        Get
            Return Me._TopBorder
        End Get
        Set(ByVal value As Pen)
            Me._TopBorder = value
        End Set
    End Property

    Public Property BottomBorder() As Pen
        Get
            Return Me._BottomBorder
        End Get
        Set(ByVal value As Pen)
            Me._BottomBorder = value
        End Set
    End Property

    Public Property LeftBorder() As Pen
        Get
            Return Me._LeftBorder
        End Get
        Set(ByVal value As Pen)
            Me._LeftBorder = value
        End Set
    End Property

    Public Property RightBorder() As Pen
        Get
            Return Me._RightBorder
        End Get
        Set(ByVal value As Pen)
            Me._RightBorder = value
        End Set
    End Property

    Public Property VerticalAlignment() As ControlPrintSetting.VerticalAlignments
        Get
            Return Me._VerticalAlignment
        End Get
        Set(ByVal value As ControlPrintSetting.VerticalAlignments)
            Me._VerticalAlignment = value
        End Set
    End Property

    Public Property HorizontalAlignment() As ControlPrintSetting.HorizontalAlignments
        Get
            Return Me._HorizontalAlignment
        End Get
        Set(ByVal value As ControlPrintSetting.HorizontalAlignments)
            Me._HorizontalAlignment = value
        End Set
    End Property

    Public Property BackColour() As Color
        Get
            Return Me._BackColour
        End Get
        Set(ByVal value As Color)
            Me._BackColour = value
        End Set
    End Property

    Public Property ForeColour() As Color
        Get
            Return Me._ForeColour
        End Get
        Set(ByVal value As Color)
            Me._ForeColour = value
        End Set
    End Property

    Public Property Trimming() As StringTrimming
        Get
            Return Me._Trimming
        End Get
        Set(ByVal value As StringTrimming)
            Me._Trimming = value
        End Set
    End Property

    Public Property Stretch() As Boolean
        Get
            Return Me._Stretch
        End Get
        Set(ByVal value As Boolean)
            Me._Stretch = value
        End Set
    End Property


    Public Sub PrintBackground(ByVal canvas As Graphics)
        Dim backgroundbrush As Brush = New SolidBrush(Me.BackColour)
        canvas.FillRectangle(backgroundbrush, Me.BoundingRectangle)
        backgroundbrush.Dispose()
    End Sub

    Public Sub PrintBorders(ByVal canvas As Graphics)
        canvas.DrawLine(Me.BottomBorder, Me.BoundingRectangle.Left, Me.BoundingRectangle.Bottom, Me.BoundingRectangle.Right, Me.BoundingRectangle.Bottom)
        canvas.DrawLine(Me.TopBorder, Me.BoundingRectangle.Left, Me.BoundingRectangle.Top, Me.BoundingRectangle.Right, Me.BoundingRectangle.Top)
        canvas.DrawLine(Me.LeftBorder, Me.BoundingRectangle.Left, Me.BoundingRectangle.Bottom, Me.BoundingRectangle.Left, Me.BoundingRectangle.Top)
        canvas.DrawLine(Me.RightBorder, Me.BoundingRectangle.Right, Me.BoundingRectangle.Bottom, Me.BoundingRectangle.Right, Me.BoundingRectangle.Top)
    End Sub

    Public Sub New()

    End Sub
End Class
