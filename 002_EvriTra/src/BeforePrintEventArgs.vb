''' <summary>
''' Passed with BeforePrint, which is raised at the start of each print or preview job.
''' </summary>
Public Class BeforePrintEventArgs
    Inherits EventArgs

End Class
