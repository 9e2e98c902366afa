''' <summary>
''' Passed with OwnerDrawnControlPrint for each PrintAsOwnerDrawn control, so that the handler can
''' draw the control on the page with the control's own settings.
''' </summary>
Public Class OwnerPrintControlEventArgs
    Inherits EventArgs

    Private _Canvas As Graphics
    Private _ControlSetting As ControlPrintSetting

    ''' <summary>
    ''' The drawing surface of the page being printed.
    ''' </summary>
    Public ReadOnly Property Canvas() As Graphics
        Get
            Return Me._Canvas
        End Get
    End Property

    ''' <summary>
    ''' The print settings of the control to draw: its bounding rectangle, font, colours and text.
    ''' </summary>
    Public ReadOnly Property ControlSetting() As ControlPrintSetting
        Get
            Return Me._ControlSetting
        End Get
    End Property

    Public Sub New(ByVal g As Graphics, ByVal ctlIn As ControlPrintSetting)
        Me._Canvas = g
        Me._ControlSetting = ctlIn
    End Sub

End Class
