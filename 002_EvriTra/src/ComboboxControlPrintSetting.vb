''' <summary>
''' Wraps a ComboBox for printing and exposes it already cast to ComboBox; the printing itself is
''' inherited unchanged.
''' </summary>
Public Class ComboboxControlPrintSetting
    Inherits ControlPrintSetting

    Friend ReadOnly Property ComboBoxControl() As System.Windows.Forms.ComboBox

        Get
            Return CType(Me.Control, System.Windows.Forms.ComboBox)
        End Get

    End Property

    Public Sub New(ByVal ctlIn As System.Windows.Forms.ComboBox)
        MyBase.New(ctlIn)
    End Sub

End Class
