''' <summary>
''' Exposes only the font, alignments and colours of a PrintSetting. Borders, bounds and print
''' method keep PrintSetting's defaults.
''' </summary>
Public Class CellFormat


    ''' <summary>
    ''' Starts with PrintSetting's defaults: no font, top and left alignment, and transparent fore
    ''' and back colours.
    ''' </summary>
    Private _printSetting As New PrintSetting


    ''' <summary>
    ''' Each property reads and writes the single _printSetting instance, so this class keeps no
    ''' state of its own, and a value set here is what PrintSetting returns for its matching member.
    ''' The Description attribute supplies the help text that a property grid shows.
    ''' </summary>
    <System.ComponentModel.Description("The font to draw any text in this cell with")> _
    Public Property Font() As Font
        Get
            Return Me._printSetting.PrintFont
        End Get
        Set(ByVal value As Font)
            Me._printSetting.PrintFont = value
        End Set
    End Property

    ''' <summary>
    ''' The enum type comes from ControlPrintSetting while the value lives in PrintSetting, and it
    ''' is passed across with no conversion here.
    ''' </summary>
    <System.ComponentModel.Description("The vertical alignment of the text within the cell")> _
    Public Property VerticalAlignment() As ControlPrintSetting.VerticalAlignments
        Get
            Return Me._printSetting.VerticalAlignment
        End Get
        Set(ByVal value As ControlPrintSetting.VerticalAlignments)
            Me._printSetting.VerticalAlignment = value
        End Set
    End Property

    <System.ComponentModel.Description("The horizontal alignment of the text within the cell")> _
    Public Property HorizontalAlignment() As ControlPrintSetting.HorizontalAlignments
        Get
            Return Me._printSetting.HorizontalAlignment
        End Get
        Set(ByVal value As ControlPrintSetting.HorizontalAlignments)
            Me._printSetting.HorizontalAlignment = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to the PrintSetting member of the same name.
    ''' </summary>
    <System.ComponentModel.Description("The colour of the text within the cell")> _
    Public Property ForeColour() As Color
        Get
            Return Me._printSetting.ForeColour
        End Get
        Set(ByVal value As Color)
            Me._printSetting.ForeColour = value
        End Set
    End Property

    ''' <summary>
    ''' Setting a colour here changes only the background fill kept in _printSetting, since no
    ''' member of this class reaches the borders or bounds.
    ''' </summary>
    <System.ComponentModel.Description("The colour to fill the background of the cell")> _
    Public Property BackColour() As Color
        Get
            Return Me._printSetting.BackColour
        End Get
        Set(ByVal value As Color)
            Me._printSetting.BackColour = value
        End Set
    End Property


End Class
