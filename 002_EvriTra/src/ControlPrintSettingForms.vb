' Prepares Windows Forms controls for printing and pages their content across sheets. For a
' RichTextBox, the rich-text path asks the native edit control to lay out characters through
' EM_FORMATRANGE, and the plain-text path draws a snapshot of its lines one row at a time. In both
' paths, NewLogicalPage resets the progress counters, each PrintOnPage call moves them forward,
' and HasMorePages compares them with the totals. Grid controls get a setting whose column formats
' are built on first read. A dictionary creates the setting that matches each control's type on
' first lookup, and picks which settings print on a given logical page.
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing

Public Class RTFControlPrintSetting
    Inherits ControlPrintSetting

#Region " Win32API "

    Private Const WM_USER As Integer = &H400

    ''' <summary>
    ''' Field order and types must match the native FORMATRANGE layout, because FormatRange copies
    ''' this structure into unmanaged memory with StructureToPtr. The rectangles are in twips.
    ''' </summary>
    Public Structure STRUCT_FORMATRANGE
        Public hdc As IntPtr
        Public hdcTarget As IntPtr
        Public rc As STRUCT_RECT
        Public rcPage As STRUCT_RECT
        Public chrg As STRUCT_CHARRANGE
    End Structure

    Public Structure STRUCT_RECT
        Public left As Int32
        Public top As Int32
        Public right As Int32
        Public bottom As Int32
    End Structure

    ''' <summary>
    ''' Character positions for EM_FORMATRANGE; FormatRange sets cpMin to the first unprinted
    ''' character and cpMax to the text length.
    ''' </summary>
    Public Structure STRUCT_CHARRANGE
        Public cpMin As Int32
        Public cpMax As Int32
    End Structure

    ''' <summary>
    ''' The face name is a fixed 32-character inline array, so the marshalled size of this structure
    ''' never changes.
    ''' </summary>
    Public Structure STRUCT_CHARFORMAT
        Public cbSize As Int32
        Public dwMask As UInt32
        Public dwEffects As UInt32
        Public yHeight As Int32
        Public yOffset As Int32
        Public crTextColor As Int32
        Public bCharSet As Byte
        Public bPitchAndFamily As Byte
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=32)> Public szFaceName() As Char
    End Structure

    ''' <summary>
    ''' Each code is an offset from WM_USER; for example, EM_FORMATRANGE is &amp;H400 + 57 =
    ''' &amp;H439.
    ''' </summary>
    Private Enum RTFBoxEditMessages As Integer
        EM_GETLIMITTEXT = WM_USER + 37
        EM_POSFROMCHAR = WM_USER + 38
        EM_CHARFROMPOS = WM_USER + 39
        EM_SCROLLCARET = WM_USER + 49
        EM_CANPASTE = WM_USER + 50
        EM_DISPLAYBAND = WM_USER + 51
        EM_EXGETSEL = WM_USER + 52
        EM_EXLIMITTEXT = WM_USER + 53
        EM_EXLINEFROMCHAR = WM_USER + 54
        EM_EXSETSEL = WM_USER + 55
        EM_FINDTEXT = WM_USER + 56
        EM_FORMATRANGE = WM_USER + 57
        EM_GETCHARFORMAT = WM_USER + 58
        EM_GETEVENTMASK = WM_USER + 59
        EM_GETOLEINTERFACE = WM_USER + 60
        EM_GETPARAFORMAT = WM_USER + 61
        EM_GETSELTEXT = WM_USER + 62
        EM_HIDESELECTION = WM_USER + 63
        EM_PASTESPECIAL = WM_USER + 64
        EM_REQUESTRESIZE = WM_USER + 65
        EM_SELECTIONTYPE = WM_USER + 66
        EM_SETBKGNDCOLOR = WM_USER + 67
        EM_SETCHARFORMAT = WM_USER + 68
        EM_SETEVENTMASK = WM_USER + 69
        EM_SETOLECALLBACK = WM_USER + 70
        EM_SETPARAFORMAT = WM_USER + 71
        EM_SETTARGETDEVICE = WM_USER + 72
        EM_STREAMIN = WM_USER + 73
        EM_STREAMOUT = WM_USER + 74
        EM_GETTEXTRANGE = WM_USER + 75
        EM_FINDWORDBREAK = WM_USER + 76
        EM_SETOPTIONS = WM_USER + 77
        EM_GETOPTIONS = WM_USER + 78
        EM_FINDTEXTEX = WM_USER + 79
        EM_GETWORDBREAKPROCEX = WM_USER + 80
        EM_SETWORDBREAKPROCEX = WM_USER + 81
        EM_SETUNDOLIMIT = WM_USER + 82
        EM_REDO = WM_USER + 84
        EM_CANREDO = WM_USER + 85
        EM_GETUNDONAME = WM_USER + 86
        EM_GETREDONAME = WM_USER + 87
        EM_STOPGROUPTYPING = WM_USER + 88
        EM_SETTEXTMODE = WM_USER + 89
        EM_GETTEXTMODE = WM_USER + 90
        EM_AUTOURLDETECT = WM_USER + 91
        EM_GETAUTOURLDETECT = WM_USER + 92
        EM_SETPALETTE = WM_USER + 93
        EM_GETTEXTEX = WM_USER + 94
        EM_GETTEXTLENGTHEX = WM_USER + 95
        EM_SHOWSCROLLBAR = WM_USER + 96
        EM_SETTEXTEX = WM_USER + 97
        EM_SETPUNCTUATION = WM_USER + 100
        EM_GETPUNCTUATION = WM_USER + 101
        EM_SETWORDWRAPMODE = WM_USER + 102
        EM_GETWORDWRAPMODE = WM_USER + 103
        EM_SETIMECOLOR = WM_USER + 104
        EM_GETIMECOLOR = WM_USER + 105
        EM_SETIMEOPTIONS = WM_USER + 106
        EM_GETIMEOPTIONS = WM_USER + 107
        EM_CONVPOSITION = WM_USER + 108
        EM_SETLANGOPTIONS = WM_USER + 120
        EM_GETLANGOPTIONS = WM_USER + 121
        EM_GETIMECOMPMODE = WM_USER + 122
        EM_FINDTEXTW = WM_USER + 123
        EM_FINDTEXTEXW = WM_USER + 124
        EM_RECONVERSION = WM_USER + 125
        EM_SETIMEMODEBIAS = WM_USER + 126
        EM_GETIMEMODEBIAS = WM_USER + 127
        EM_SETBIDIOPTIONS = WM_USER + 200
        EM_GETBIDIOPTIONS = WM_USER + 201
        EM_SETTYPOGRAPHYOPTIONS = WM_USER + 202
        EM_GETTYPOGRAPHYOPTIONS = WM_USER + 203
        EM_SETEDITSTYLE = WM_USER + 204
        EM_GETEDITSTYLE = WM_USER + 205
    End Enum

    Private Enum RTFBoxWindowMessages As Integer
        WM_UNICHAR = 265
        WM_PRINTCLIENT = &H318
    End Enum

    ''' <summary>
    ''' This overload passes the structure as a raw pointer; both the FormatRange call and the reset
    ''' call in PrintOnPage use it.
    ''' </summary>
    <DllImport("user32.dll")> _
    Private Shared Function SendMessage( _
    ByVal hWnd As IntPtr, _
    <MarshalAs(UnmanagedType.U4)> ByVal msg As RTFBoxEditMessages, _
    ByVal wParam As Integer, _
    ByVal lParam As IntPtr) _
    As Integer
    End Function

    <DllImport("user32.dll")> _
    Private Shared Function SendMessage( _
    ByVal hWnd As IntPtr, _
    <MarshalAs(UnmanagedType.U4)> ByVal msg As RTFBoxEditMessages, _
    ByVal wParam As Integer, _
    <MarshalAs(UnmanagedType.AsAny)> ByVal lParam As STRUCT_FORMATRANGE) _
    As Integer
    End Function


    <DllImport("user32.dll")> _
    Private Shared Function SendMessage( _
    ByVal hWnd As IntPtr, _
    <MarshalAs(UnmanagedType.U4)> ByVal msg As RTFBoxEditMessages, _
    ByVal wParam As Integer, _
    ByVal lParam As STRUCT_CHARFORMAT) _
    As Integer
    End Function

#End Region

#Region " Variables "

    Public Enum RichTextBoxPrintMethods
        PlainText = 1
        RichText = 2
    End Enum

    ''' <summary>
    ''' Only matters when PrintMethod is PrintAsText; it picks between drawing lines one by one and
    ''' letting RichEdit format the text.
    ''' </summary>
    Public Property RichTextBoxPrintMethod() As RichTextBoxPrintMethods = RichTextBoxPrintMethods.RichText

    ''' <summary>
    ''' Plain-text paging state; NewLogicalPage sets it and PrintOnPage advances it.
    ''' </summary>
    Private _TotalLines As Integer = 1

    Private _LinesPerPage As Integer = 1

    Private _CurrentLine As Integer = 1

    ''' <summary>
    ''' A copy of the control's Lines taken in NewLogicalPage, so every page of one logical page
    ''' prints the same text.
    ''' </summary>
    Private _Lines() As String

    ''' <summary>
    ''' Rich-text paging state; _CurrentChar is the first character not yet printed.
    ''' </summary>
    Private _TotalChars As Integer = 0

    Private _CurrentChar As Integer = 0

#End Region

#Region " FormatRange handling for Richtext "

    ''' <summary>
    ''' Treats the input as hundredths of an inch, and 1440 twips make an inch, hence the factor
    ''' 14.4. For example, 250 becomes 3600; 1 becomes 14.4 and rounds to 14.
    ''' </summary>
    Private Function HundredthInchToTwips(ByVal n As Integer) As Integer
        Return Convert.ToInt32(n * 14.4)
    End Function

    ''' <summary>
    ''' Sends EM_FORMATRANGE for characters charFrom to charTo inside BoundingRectangle. The result
    ''' is the index of the first character that did not fit, which PrintOnPage stores so the next
    ''' page starts there.
    ''' </summary>
    Private Function FormatRange( _
    ByVal measureOnly As Boolean, ByVal canvas As Graphics, _
    ByVal charFrom As Integer, ByVal charTo As Integer) _
    As Integer

        'Specify which characters to print
        Dim cr As New STRUCT_CHARRANGE With {.cpMin = charFrom, .cpMax = charTo}

        'Calculate the area to print
        Dim rectToPrint As New STRUCT_RECT With {.top = HundredthInchToTwips(BoundingRectangle.Top), _
                                                 .bottom = HundredthInchToTwips(BoundingRectangle.Bottom), _
                                                 .left = HundredthInchToTwips(BoundingRectangle.Left), _
                                                 .right = HundredthInchToTwips(BoundingRectangle.Right)}

        ' The page rectangle equals the print rectangle, so RichEdit treats the control's box as
        ' the whole page.
        Dim rectPage = New STRUCT_RECT With {.top = HundredthInchToTwips(BoundingRectangle.Top), _
                                            .bottom = HundredthInchToTwips(BoundingRectangle.Bottom), _
                                            .left = HundredthInchToTwips(BoundingRectangle.Left), _
                                            .right = HundredthInchToTwips(BoundingRectangle.Right)}

        ' GetHdc locks the Graphics object, so ReleaseHdc must run before the canvas is used again
        ' by GDI+.
        Dim hdc As IntPtr = canvas.GetHdc()

        ' The same device is both the render target and the measuring target, so line breaks
        ' follow the canvas's own metrics.
        Dim fmtRange As New STRUCT_FORMATRANGE With {.chrg = cr, .hdc = hdc, .hdcTarget = hdc, .rc = rectToPrint, .rcPage = rectPage}

        Dim Lparam As IntPtr

        'NOTE: MSDN recommends that you call SendMessage with a
        'wParam value of 0 once with measureOnly = TRUE before calling
        'SendMessage again with wParam = 1 and measureOnly = FALSE. 
        'This allows RichEdit to recalculate pagination due to
        'changes due to printer metrics.

        Dim charsDone As Integer

        ' The native control reads the structure through a pointer, so a copy is made in unmanaged
        ' memory for this single call and freed right after it.
        Lparam = Marshal.AllocCoTaskMem(Marshal.SizeOf(fmtRange))

        Marshal.StructureToPtr(fmtRange, Lparam, False)

        ' wParam is 1 to render and 0 to only measure: Convert.ToInt32(Not False) gives 1, and
        ' Convert.ToInt32(Not True) gives 0.
        charsDone = _
            SendMessage( _
            RichTextBoxControl.Handle, RTFBoxEditMessages.EM_FORMATRANGE, _
            Convert.ToInt32(Not measureOnly), Lparam _
            )

        Marshal.FreeCoTaskMem(Lparam)

        canvas.ReleaseHdc(hdc)

        Return charsDone

    End Function

#End Region

#Region " Print on Page "

    ''' <summary>
    ''' The cast holds because the only constructor takes a RichTextBox.
    ''' </summary>
    Private ReadOnly Property RichTextBoxControl As RichTextBox
        Get
            Return CType(Control, RichTextBox)
        End Get
    End Property

    Public Sub New(ByVal ctlIn As RichTextBox)
        MyBase.New(ctlIn)
    End Sub

    ''' <summary>
    ''' Non-text printing, and plain text with TruncateToFit, go to the base class. Plain text that
    ''' may overflow is paged by lines, and rich text is paged by characters.
    ''' </summary>
    Public Overrides Sub PrintOnPage(ByVal Canvas As Graphics)
        If PrintMethod = ControlPrintMethods.PrintAsText Then
            If RichTextBoxPrintMethod = RichTextBoxPrintMethods.PlainText Then
                If DataOverflowAction = DataOverflowActions.TruncateToFit Then
                    MyBase.PrintOnPage(Canvas)
                Else
                    'First we wipe the background with the color specified
                    PrintBackground(Canvas)

                    PrintBorders(Canvas)

                    Dim fHeight As Single

                    Dim rectPrint As Rectangle

                    ' Measuring "A" within the box width gives one row height, which every line
                    ' uses.
                    fHeight = Canvas.MeasureString("A", PrintFont, BoundingRectangle.Width).Height

                    ' Integer division; for example, a height of 500 with rows of 20 gives 25
                    ' lines per page.
                    _LinesPerPage = BoundingRectangle.Height \ CInt(fHeight)

                    With BoundingRectangle

                        rectPrint = New Rectangle(.Left, .Top, .Width, CInt(fHeight))

                        For nLine As Integer = _CurrentLine + 1 To _CurrentLine + _LinesPerPage

                            ' On the last page the loop stops early, but _CurrentLine still grows
                            ' by a full page, so it reaches or passes _TotalLines and HasMorePages
                            ' becomes False.
                            If nLine > _TotalLines Then Exit For

                            Canvas.DrawString(_Lines(nLine - 1), PrintFont, ForegroundBrush, rectPrint)

                            rectPrint.Offset(0, CInt(fHeight))

                        Next

                        _CurrentLine += _LinesPerPage

                    End With
                End If
            Else
                PrintBackground(Canvas)

                PrintBorders(Canvas)

                ' Asks for every remaining character; RichEdit renders as many as fit in the box.
                _CurrentChar = FormatRange(False, Canvas, _CurrentChar, _TotalChars)

                ' Sending EM_FORMATRANGE with a null lParam makes the control free the formatting
                ' data it cached during printing.
                If Not HasMorePages Then
                    'This is required to reset the pump (as we are using Win32API)
                    SendMessage(RichTextBoxControl.Handle, RTFBoxEditMessages.EM_FORMATRANGE, 0, IntPtr.Zero)
                End If
            End If
        Else
            MyBase.PrintOnPage(Canvas)
        End If
    End Sub

#End Region

#Region " New Page & New Logical Page "

    Public Overrides Sub NewLogicalPage()
        ' Reads the backing field of RichTextBoxPrintMethod, so it gives the same value as the
        ' property.
        If _RichTextBoxPrintMethod = RichTextBoxPrintMethods.PlainText Then
            With RichTextBoxControl
                ' Zero means no line printed yet, which matches the 1-based loop in PrintOnPage.
                _CurrentLine = 0
                _Lines = .Lines
                _TotalLines = _Lines.Length
            End With
        Else
            ' Paging starts again from the first character, and FormatRange moves _CurrentChar on.
            _CurrentChar = 0
            _TotalChars = RichTextBoxControl.TextLength
        End If
    End Sub

#End Region

#Region " Has More Pages "

    ''' <summary>
    ''' Each mode compares its own progress counter with the total captured in NewLogicalPage.
    ''' </summary>
    Public Overrides ReadOnly Property HasMorePages As Boolean
        Get
            ' With TruncateToFit, or when not printed as text, the control never spans more than
            ' one page, whatever text remains.
            If DataOverflowAction = DataOverflowActions.TruncateToFit OrElse PrintMethod <> ControlPrintMethods.PrintAsText Then
                Return False
            Else
                If RichTextBoxPrintMethod = RichTextBoxPrintMethods.PlainText Then
                    Return _CurrentLine < _TotalLines
                Else
                    Return _CurrentChar < _TotalChars
                End If
            End If
        End Get
    End Property

#End Region

End Class

Public Class TableControlPrintSetting
    Inherits ControlPrintSetting

    ''' <summary>
    ''' The first read builds default formats from the DataGridView or DataGrid, or an empty
    ''' collection for other controls. Setting Nothing makes the next read rebuild the defaults.
    ''' </summary>
    Public Property ColumnFormats As GridColumnFormatCollection
        Get
            If _ColumnFormats Is Nothing Then
                If TypeOf Control Is DataGridView Then
                    _ColumnFormats = DataGridUtilities.GetDefaultColumnFormats(CType(Control, DataGridView))
                ElseIf TypeOf Control Is DataGrid Then
                    _ColumnFormats = DataGridUtilities.GetDefaultColumnFormats(CType(Control, DataGrid))
                Else
                    _ColumnFormats = New GridColumnFormatCollection
                End If
            End If
            Return _ColumnFormats
        End Get
        Set(ByVal value As GridColumnFormatCollection)
            _ColumnFormats = value
        End Set
    End Property

    Private _ColumnFormats As GridColumnFormatCollection

    ''' <summary>
    ''' Transparent by default.
    ''' </summary>
    Public Property AlternateRowBackgroundColour As Color = Color.Transparent

    ''' <summary>
    ''' In text mode this method draws only the background and borders.
    ''' </summary>
    Public Overrides Sub PrintOnPage(ByVal Canvas As System.Drawing.Graphics)
        If PrintMethod = ControlPrintMethods.PrintAsText Then
            PrintBackground(Canvas)

            PrintBorders(Canvas)
        Else
            MyBase.PrintOnPage(Canvas)
        End If
    End Sub

    Public Sub New(ByVal ctlIn As DataGrid)
        MyBase.New(ctlIn)
    End Sub

    Public Sub New(ByVal ctlIn As DataGridView)
        MyBase.New(ctlIn)
    End Sub

End Class

''' <summary>
''' Maps each control to its print setting.
''' </summary>
Public Class ControlPrintSettings
    Inherits Dictionary(Of Control, ControlPrintSetting)

    ''' <summary>
    ''' A lookup never fails for an unknown control, because the getter first stores a new setting
    ''' for it. The first matching type check picks the setting class, and a generic
    ''' ControlPrintSetting is the fallback.
    ''' </summary>
    Default Public Overloads Property Item(ByVal key As Control) As ControlPrintSetting
        Get
            If Not ContainsKey(key) Then
                If TypeOf key Is RichTextBox Then
                    Add(key, New RTFControlPrintSetting(CType(key, RichTextBox)))
                ElseIf TypeOf key Is DataGrid Then
                    Add(key, New TableControlPrintSetting(CType(key, DataGrid)))
                ElseIf TypeOf key Is DataGridView Then
                    Add(key, New TableControlPrintSetting(CType(key, DataGridView)))
                ElseIf TypeOf key Is TextBox Then
                    Add(key, New TextboxControlPrintSetting(CType(key, TextBox)))
                ElseIf TypeOf key Is ComboBox Then
                    Add(key, New ComboboxControlPrintSetting(CType(key, ComboBox)))
                Else
                    Add(key, New ControlPrintSetting(key))
                End If
            End If

            Return MyBase.Item(key)
        End Get
        Set(ByVal value As ControlPrintSetting)
            MyBase.Item(key) = value
        End Set
    End Property

    Private _PaperKind As PaperKind

    Private _LogicalPageCount As Integer = 1

    ''' <summary>
    ''' The setter pushes the value to every setting stored at that moment.
    ''' </summary>
    Public Property LogicalpageCount As Integer
        Get
            Return _LogicalPageCount
        End Get
        Set(ByVal value As Integer)
            _LogicalPageCount = value
            For Each cps As ControlPrintSetting In Values
                cps.LogicalPageCount = value
            Next
        End Set
    End Property

    ''' <summary>Determine which controls are to be printed on the logical page
    '''  number passed in and return a new list of them</summary>
    Public Function ControlsToPrintForLogicalPage(ByVal LogicalPageNumber As Integer) _
            As List(Of ControlPrintSetting)
        ' Logical page numbers are 1-based. Page 3 is odd, so PrintOnOddPages settings are
        ' included, and a specified-pages setting reads PrintOnPages(2). Any other
        ' MultiPagePrintMethod value leaves the setting out.
        Dim Result As New List(Of ControlPrintSetting)
        Dim IncludeInResults As Boolean
        For Each cps As ControlPrintSetting In Values
            IncludeInResults = False
            With cps
                Select Case .MultiPagePrintMethod
                    Case ControlPrintSetting.MultiPagePrintMethods.PrintOnEveryPage
                        IncludeInResults = True
                    Case ControlPrintSetting.MultiPagePrintMethods.PrintOnEvenPages
                        IncludeInResults = LogicalPageNumber Mod 2 = 0
                    Case ControlPrintSetting.MultiPagePrintMethods.PrintOnOddPages
                        IncludeInResults = LogicalPageNumber Mod 2 = 1
                    Case ControlPrintSetting.MultiPagePrintMethods.PrintOnlyOnSpecifiedLogicalPages
                        IncludeInResults = .PrintOnPages(LogicalPageNumber - 1)
                End Select
            End With
            If IncludeInResults Then
                Result.Add(cps)
            End If
        Next
        ' Assigning to the function name sets the value the function returns.
        ControlsToPrintForLogicalPage = Result
    End Function

End Class
