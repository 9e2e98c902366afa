' Describes how one Windows Forms control is drawn onto a print page, and draws it. Most settings
' pass straight through to a private PrintSetting, which holds the rectangle, pens, colours and
' alignment and paints the background and borders. PrintOnPage paints the background, then the
' borders, then the control's content as an image or as text. It pulls that content by reflection
' through the property named in PropertyToPrint, which the constructor picks. NewLogicalPage and
' HasMorePages are overridable hooks for content that spans pages; here they do nothing and report
' one page, while LogicalPageCount pads the per-page PrintOnPages flags.
Imports System.Reflection

Public Class ControlPrintSetting

    ''' <summary>
    ''' PrintNormal shares PrintAsText's value of 0, so the two names compare equal and an
    ''' uninitialised value means text printing.
    ''' </summary>
    Public Enum ControlPrintMethods
        PrintAsText
        PrintAsImage
        PrintAsOwnerDrawn
        PrintNormal = PrintAsText
    End Enum

    Public Enum MultiPagePrintMethods
        PrintOnEveryPage
        PrintOnOddPages
        PrintOnEvenPages
        PrintOnlyOnSpecifiedLogicalPages
        Normal = PrintOnEveryPage
    End Enum

    ''' <summary>
    ''' Numbering starts at 1, so 0 is not a named member and falls through every Select Case in
    ''' PrintOnPage, which leaves an image offset of 0. Middle is the same value as Centre.
    ''' </summary>
    Public Enum VerticalAlignments
        Top = 1
        Centre
        Bottom
        Middle = Centre
    End Enum

    Public Enum HorizontalAlignments
        Left = 1
        Centre
        Right
        Center = Centre
    End Enum

    ''' <summary>
    ''' The base class stores this value but never acts on it. TextboxControlPrintSetting reads it
    ''' to choose between one-pass printing and printing line by line over several pages. ListAll is
    ''' the same value as CreateNewPage.
    ''' </summary>
    Public Enum DataOverflowActions
        TruncateToFit
        CreateNewPage
        ListAll = CreateNewPage
    End Enum

    Private _Control As System.Windows.Forms.Control
    ''' <summary>
    ''' Shared drawing state that the properties below read and write. A new instance therefore
    ''' starts with PrintSetting's defaults: the text method, transparent pens and colours, and
    ''' Top/Left alignment.
    ''' </summary>
    Private _PrintSetting As New PrintSetting
    Private _PropertyToPrint As String
    Private _MultiPagePrintMethod As MultiPagePrintMethods = MultiPagePrintMethods.PrintOnEveryPage
    Private _DataOverflowAction As DataOverflowActions = DataOverflowActions.TruncateToFit
    ''' <summary>
    ''' Holds one flag per logical page, with index 0 as the first page. LogicalPageCount only ever
    ''' appends False entries to it.
    ''' </summary>
    Private _PrintOnPages As New List(Of Boolean)

    Friend ReadOnly Property Control() As System.Windows.Forms.Control
        Get
            Return Me._Control
        End Get
    End Property

    Public Property Print() As Boolean
        Get
            Return Me._PrintSetting.Print
        End Get
        Set(ByVal value As Boolean)
            Me._PrintSetting.Print = value
        End Set
    End Property

    Public Property PrintMethod() As ControlPrintMethods
        Get
            Return Me._PrintSetting.PrintMethod
        End Get
        Set(ByVal value As ControlPrintMethods)
            Me._PrintSetting.PrintMethod = value
        End Set
    End Property

    Public Property PropertyToPrint() As String
        Get
            Return Me._PropertyToPrint
        End Get
        Set(ByVal value As String)
            Me._PropertyToPrint = value
        End Set
    End Property

    Public Property BoundingRectangle() As Rectangle
        Get
            Return Me._PrintSetting.BoundingRectangle
        End Get
        Set(ByVal value As Rectangle)
            Me._PrintSetting.BoundingRectangle = value
        End Set
    End Property

    Public Property PrintFont() As Font
        Get
            Return Me._PrintSetting.PrintFont
        End Get
        Set(ByVal value As Font)
            Me._PrintSetting.PrintFont = value
        End Set
    End Property

    Public Property TopBorder() As Pen
        Get
            Return Me._PrintSetting.TopBorder
        End Get
        Set(ByVal value As Pen)
            Me._PrintSetting.TopBorder = value
        End Set
    End Property

    Public Property BottomBorder() As Pen
        Get
            Return Me._PrintSetting.BottomBorder
        End Get
        Set(ByVal value As Pen)
            Me._PrintSetting.BottomBorder = value
        End Set
    End Property

    Public Property LeftBorder() As Pen
        Get
            Return Me._PrintSetting.LeftBorder
        End Get
        Set(ByVal value As Pen)
            Me._PrintSetting.LeftBorder = value
        End Set
    End Property

    Public Property RightBorder() As Pen
        Get
            Return Me._PrintSetting.RightBorder
        End Get
        Set(ByVal value As Pen)
            Me._PrintSetting.RightBorder = value
        End Set
    End Property

    Public Property VerticalAlignment() As VerticalAlignments
        Get
            Return Me._PrintSetting.VerticalAlignment
        End Get
        Set(ByVal value As VerticalAlignments)
            Me._PrintSetting.VerticalAlignment = value
        End Set
    End Property

    Public Property HorizontalAlignment() As HorizontalAlignments
        Get
            Return Me._PrintSetting.HorizontalAlignment
        End Get
        Set(ByVal value As HorizontalAlignments)
            Me._PrintSetting.HorizontalAlignment = value
        End Set
    End Property

    Public Property BackColour() As Color
        Get
            Return Me._PrintSetting.BackColour
        End Get
        Set(ByVal value As Color)
            Me._PrintSetting.BackColour = value
        End Set
    End Property

    Public Property ForeColour() As Color
        Get
            Return Me._PrintSetting.ForeColour
        End Get
        Set(ByVal value As Color)
            Me._PrintSetting.ForeColour = value
        End Set
    End Property
    ''' <summary>
    ''' Each read builds a new SolidBrush from ForeColour, so every caller gets its own brush and
    ''' owns its disposal.
    ''' </summary>
    Public ReadOnly Property ForegroundBrush() As Brush
        Get
            Return New SolidBrush(Me.ForeColour)
        End Get
    End Property

    Public Property Trimming() As StringTrimming
        Get
            Return Me._PrintSetting.Trimming
        End Get
        Set(ByVal value As StringTrimming)
            Me._PrintSetting.Trimming = value
        End Set
    End Property

    Public Property Stretch() As Boolean
        Get
            Return Me._PrintSetting.Stretch
        End Get
        Set(ByVal value As Boolean)
            Me._PrintSetting.Stretch = value
        End Set
    End Property

    Public Property MultiPagePrintMethod() As MultiPagePrintMethods
        Get
            Return Me._MultiPagePrintMethod
        End Get
        Set(ByVal value As MultiPagePrintMethods)
            Me._MultiPagePrintMethod = value
        End Set
    End Property

    Public Property DataOverflowAction() As DataOverflowActions
        Get
            Return Me._DataOverflowAction
        End Get
        Set(ByVal value As DataOverflowActions)
            Me._DataOverflowAction = value
        End Set
    End Property

    ''' <summary>
    ''' The setter keeps the caller's list object, so later changes to that list show up here.
    ''' Assigning Nothing makes the next LogicalPageCount set throw.
    ''' </summary>
    Public Property PrintOnPages() As List(Of Boolean)
        Get
            Return Me._PrintOnPages
        End Get
        Set(ByVal value As List(Of Boolean))
            Me._PrintOnPages = value
        End Set
    End Property

    ''' <summary>
    ''' Pads PrintOnPages up to value entries and never shrinks it. With Count 2 and value 5,
    ''' entries 2, 3 and 4 are added, giving Count 5. When value equals Count the test passes but
    ''' the loop runs zero times.
    ''' </summary>
    Friend WriteOnly Property LogicalPageCount() As Integer
        Set(ByVal value As Integer)
            If value > Me._PrintOnPages.Count - 1 Then
                For x% = Me._PrintOnPages.Count To value - 1
                    Me._PrintOnPages.Add(False)
                Next
            End If
        End Set
    End Property

    ''' <summary>
    ''' The base draws all of its content in one PrintOnPage call, so it never asks for another
    ''' page.
    ''' </summary>
    Public Overridable ReadOnly Property HasMorePages() As Boolean
        Get
            Return False
        End Get
    End Property

    Public Overridable Sub PrintBorders(ByVal canvas As Graphics)
        Me._PrintSetting.PrintBorders(canvas)
    End Sub

    Public Overridable Sub PrintBackground(ByVal canvas As Graphics)
        Me._PrintSetting.PrintBackground(canvas)
    End Sub

    ''' <summary>
    ''' An empty hook; subclasses override it to reset paging state before a logical page starts.
    ''' </summary>
    Public Overridable Sub NewLogicalPage()

    End Sub

    ''' <summary>
    ''' The order matters: the background fill comes first so it does not cover the border lines,
    ''' and the content is drawn last, on top of both.
    ''' </summary>
    Public Overridable Sub PrintOnPage(ByVal Canvas As Graphics)
        'Print background colour
        Me.PrintBackground(Canvas)
        Me.PrintBorders(Canvas)
        Select Case Me.PrintMethod
            ' The image is fetched again on every call, so each page reflects the control's
            ' current state.
            Case ControlPrintMethods.PrintAsImage : Dim controlimage As Image = Me.GetControlImage
                ' Stretch scales the whole image into the rectangle, and the alignment settings
                ' are then ignored.
                If Me.Stretch Then
                    Canvas.DrawImage(controlimage, Me.BoundingRectangle)
                Else
                    ' Draws at 1:1 scale and crops the image to the rectangle. The offsets mark
                    ' where the visible window starts. For an image 200 high in a 100-high box,
                    ' Centre gives v = 50 and Bottom gives v = 100. An image smaller than the box
                    ' gives a negative offset, which moves it right or down inside the box.
                    Dim h As Integer
                    Dim v As Integer
                    Select Case Me.VerticalAlignment
                        Case VerticalAlignments.Top : v = 0
                        ' CInt rounds halves to even. For example, an image 101 high in a 100-high
                        ' box gives 50.5 - 50 = 0.5, which becomes 0.
                        Case VerticalAlignments.Centre : v = CInt(controlimage.Height / 2 - Me.BoundingRectangle.Height / 2)
                        Case VerticalAlignments.Bottom : v = controlimage.Height - Me.BoundingRectangle.Height
                    End Select
                    Select Case Me.HorizontalAlignment
                        Case HorizontalAlignments.Left : h = 0
                        ' For an image 300 wide in a 100-wide box, Centre gives h = 100 and Right
                        ' gives h = 200, so the source window covers x 100–200 or 200–300.
                        Case HorizontalAlignments.Centre : h = CInt(controlimage.Width / 2 - Me.BoundingRectangle.Width / 2)
                        Case HorizontalAlignments.Right : h = controlimage.Width - Me.BoundingRectangle.Width
                    End Select
                    'Capture the visible bit of the image, so that alignments are honoured.
                    Dim visibleimagebounds As New Rectangle(0, 0, Me.BoundingRectangle.Width, Me.BoundingRectangle.Height)
                    visibleimagebounds.X += h
                    visibleimagebounds.Y += v
                    Canvas.DrawImage(controlimage, Me.BoundingRectangle, visibleimagebounds, GraphicsUnit.Pixel)
                End If
            Case ControlPrintMethods.PrintAsText
                ' Left maps to Near and Right maps to Far; Centre, or any unnamed value, falls to
                ' Center. ForeColour defaults to transparent, so the text draws invisibly until a
                ' colour is set.
                Dim textformat As StringFormat = New StringFormat
                Dim controlforecolorbrush As Brush = New SolidBrush(Me.ForeColour)
                If Me.HorizontalAlignment = HorizontalAlignments.Left Then
                    textformat.Alignment = StringAlignment.Near
                ElseIf Me.HorizontalAlignment = HorizontalAlignments.Right Then
                    textformat.Alignment = StringAlignment.Far
                Else
                    textformat.Alignment = StringAlignment.Center
                End If
                Canvas.DrawString(Me.GetControlText, Me.PrintFont, controlforecolorbrush, Me.BoundingRectangle, textformat)
                controlforecolorbrush.Dispose()
                textformat.Dispose()
            ' Only the background and borders are drawn for this method; an override must draw the
            ' rest.
            Case ControlPrintMethods.PrintAsOwnerDrawn
        End Select
    End Sub

    ''' <summary>
    ''' Looks up a public property whose name is PropertyToPrint and whose type is String. A
    ''' property of another type, such as a Decimal Value, does not match, so the result is the
    ''' control's ToString. A PropertyToPrint of Nothing makes GetProperty throw.
    ''' </summary>
    Public Overridable Function GetControlText() As String
        Dim info As PropertyInfo = Me._Control.GetType.GetProperty(Me._PropertyToPrint, GetType(String))
        If info Is Nothing Then
            Return Me._Control.ToString()
        End If
        Return CStr(info.GetValue(Me._Control, Nothing))
    End Function

    ''' <summary>
    ''' Tries PropertyToPrint as an Image-typed property first, then a property named Image, and
    ''' only then takes a snapshot of the control as drawn on screen.
    ''' </summary>
    Public Overridable Function GetControlImage() As Image
        Dim info As PropertyInfo = Me._Control.GetType.GetProperty(Me._PropertyToPrint, GetType(Image))
        If info Is Nothing Then
            info = Me._Control.GetType.GetProperty("Image", GetType(Image))
            If info Is Nothing Then
                ' The bitmap matches the control's size, so a control with zero width or height
                ' makes this constructor throw. The child bounds are in the parent's client
                ' coordinates, so each child lands where it appears on screen.
                Dim snapshot As New Bitmap(Me._Control.Width, Me._Control.Height)
                Me._Control.DrawToBitmap(snapshot, Me._Control.ClientRectangle)
                ' Mono's DrawToBitmap leaves out child controls, so each child is drawn in its place.
                For Each child As System.Windows.Forms.Control In Me._Control.Controls
                    child.DrawToBitmap(snapshot, child.Bounds)
                Next
                Return snapshot
            End If
        End If
        Return CType(info.GetValue(Me._Control, Nothing), Image)
    End Function

    ''' <summary>
    ''' Copies the control's font as the starting PrintFont. PrintSetting has no default font, so
    ''' without this step DrawString would get Nothing.
    ''' </summary>
    Public Sub New(ByVal ctlIn As System.Windows.Forms.Control)
        Me._Control = ctlIn
        Me._PrintSetting.PrintFont = ctlIn.Font
        ' Control itself declares a public Text property, so ordinary controls take the Text
        ' branch; Value and then Name are used only where that lookup fails.
        If ctlIn.GetType.GetProperty("Text") Is Nothing Then
            If ctlIn.GetType.GetProperty("Value") Is Nothing Then
                Me._PropertyToPrint = "Name"
            Else
                Me._PropertyToPrint = "Value"
            End If
        Else
            Me._PropertyToPrint = "Text"
        End If
    End Sub


End Class
