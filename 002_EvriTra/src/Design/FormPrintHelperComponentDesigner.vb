Namespace Design

    ''' <summary>
    ''' Design-time support named by FormPrintHelperComponent's Designer attribute. Visual Studio's
    ''' designer host loads it; it adds nothing to the ComponentDesigner it inherits.
    ''' </summary>
    Public Class FormPrintHelperComponentDesigner
        Inherits System.ComponentModel.Design.ComponentDesigner

    End Class

End Namespace
