Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives Windows Forms code as a user would: test bodies run on one STA thread, as the program's
''' own code does, and the modal windows they open are answered from a timer.
''' </summary>
Public Module FormsSession

    Private ReadOnly Work As New System.Collections.Concurrent.BlockingCollection(Of Action)

    ''' <summary>
    ''' The one thread all test bodies share. Mono's Windows Forms stops loading picture boxes once
    ''' a modal window has run on another thread, so the bodies take turns on this one.
    ''' </summary>
    Private ReadOnly UiThread As Thread = StartUiThread()

    Private Function StartUiThread() As Thread
        Dim worker As New Thread(Sub()
                                     For Each job As Action In Work.GetConsumingEnumerable
                                         job()
                                     Next
                                 End Sub)
        worker.IsBackground = True
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        Return worker
    End Function

    ''' <summary>
    ''' Runs body on the UI thread and rethrows whatever it threw.
    ''' </summary>
    Public Sub OnUiThread(ByVal body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then
            System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        End If
    End Sub

    ''' <summary>
    ''' Runs action. Each message box it opens has its text recorded and its first button (OK or
    ''' Yes) pressed; each other modal window is handed, in turn, to the next answer. Gives the
    ''' message boxes' texts.
    ''' </summary>
    Public Function Answering(ByVal action As Action, ByVal ParamArray answers() As Action(Of Form)) As List(Of String)
        Dim messages As New List(Of String)
        Dim answered As New List(Of Form)
        Dim nextAnswer As Integer = 0
        Using timer As New System.Windows.Forms.Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each window As Form In Application.OpenForms.Cast(Of Form).ToArray
                                           If window.Modal AndAlso window.IsHandleCreated AndAlso Not answered.Contains(window) Then
                                               answered.Add(window)
                                               Dim answer As Action(Of Form) = Nothing
                                               If window.GetType.Name = "MessageBoxForm" Then
                                                   messages.Add(CStr(window.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(window)))
                                                   answer = Press(AllControls(window).OfType(Of Button).First.Text)
                                               ElseIf nextAnswer < answers.Length Then
                                                   answer = answers(nextAnswer)
                                                   nextAnswer += 1
                                               End If
                                               ' Posted, so that a window the answer opens gets answered too.
                                               If answer IsNot Nothing Then window.BeginInvoke(answer, window)
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return messages
    End Function

    ''' <summary>
    ''' Answers a file dialog: types the path as its file name and accepts it.
    ''' </summary>
    Public Function FileName(ByVal path As String) As Action(Of Form)
        Return Sub(dialog)
                   AllControls(dialog).OfType(Of ComboBox).First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   AllControls(dialog).OfType(Of Button).First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' Answers a window by pressing its button with this text.
    ''' </summary>
    Public Function Press(ByVal buttonText As String) As Action(Of Form)
        Return Sub(window) AllControls(window).OfType(Of Button).First(Function(b) b.Text = buttonText).PerformClick()
    End Function

    ''' <summary>
    ''' Clicks a control as the mouse does, raising its Click event, for picture boxes used as
    ''' buttons as well as buttons.
    ''' </summary>
    Public Sub ClickOn(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Pumps messages until the condition holds, for at most ten seconds.
    ''' </summary>
    Public Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim deadline As Date = Date.Now.AddSeconds(10)
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>
    ''' Waits, for at most a minute, until the CUPS-PDF printer has written a PDF since the given time.
    ''' </summary>
    Public Function PdfPrintedSince(ByVal started As Date) As Boolean
        Dim pdfFolder As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim deadline As Date = Date.Now.AddSeconds(60)
        Dim printed As Func(Of Boolean) = Function() IO.Directory.Exists(pdfFolder) AndAlso IO.Directory.GetFiles(pdfFolder, "*.pdf").Any(Function(pdf) IO.File.GetLastWriteTime(pdf) >= started)
        Do Until printed() OrElse Date.Now > deadline
            Thread.Sleep(500)
        Loop
        Return printed()
    End Function

    ''' <summary>
    ''' Every control inside the given one, at any depth.
    ''' </summary>
    Public Function AllControls(ByVal parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(AllControls(child))
        Next
        Return found
    End Function

    ''' <summary>
    ''' Prints the component's document through a preview controller, as a preview does, and gives
    ''' the pages as bitmaps, one pixel to each hundredth of an inch.
    ''' </summary>
    Public Function PrintedPages(ByVal component As EvriTra.FormPrintHelperComponent) As List(Of Bitmap)
        Dim document As Printing.PrintDocument = CType(component.GetType.GetProperty("PrintDocument_Form", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(component, Nothing), Printing.PrintDocument)
        Dim controller As New Printing.PreviewPrintController
        document.PrintController = controller
        component.Print()
        Return controller.GetPreviewPageInfo.Select(Function(page) New Bitmap(page.Image)).ToList
    End Function

    ''' <summary>
    ''' How many pixels of the area match.
    ''' </summary>
    Public Function CountPixels(ByVal page As Bitmap, ByVal area As Rectangle, ByVal match As Func(Of Color, Boolean)) As Integer
        Dim count As Integer = 0
        For x As Integer = area.Left To area.Right - 1
            For y As Integer = area.Top To area.Bottom - 1
                If match(page.GetPixel(x, y)) Then count += 1
            Next
        Next
        Return count
    End Function

    ''' <summary>
    ''' Dark enough to be printed text.
    ''' </summary>
    Public Function IsDark(ByVal c As Color) As Boolean
        Return c.A > 0 AndAlso c.R < 110 AndAlso c.G < 110 AndAlso c.B < 110
    End Function

End Module
