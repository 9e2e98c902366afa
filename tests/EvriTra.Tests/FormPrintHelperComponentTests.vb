Imports EvriTra
Imports EvriTra.ControlPrintSetting

''' <summary>
''' FormPrintHelperComponent as a form uses it: created with the form's components, set up through
''' its Set... calls, and printed through a preview controller on the CUPS-PDF stand-in.
''' </summary>
Public Class FormPrintHelperComponentTests

    ''' <summary>
    ''' Three ways a control reaches the page are checked: text drawn in its bounding rectangle, an
    ''' image of the control, and a group drawn as an image together with its children. The asserts
    ''' read the page bitmap at one pixel per hundredth of an inch, so rectangles and pixel points
    ''' share the same numbers.
    ''' </summary>
    <Fact>
    Public Sub ControlsPrintAsTextAndAsImageWithGroupChildren()
        ' OnUiThread runs the body on the shared STA thread and rethrows anything it threw, so a
        ' failing assert inside still fails the test.
        OnUiThread(Sub()
                       Using form As New Form, components As New System.ComponentModel.Container
                           Dim printer As New FormPrintHelperComponent(components)
                           ' Large, wide letters leave plenty of ink in the caption's 400×60 box,
                           ' enough for the dark-pixel count to pass 50.
                           Dim caption As New Label With {.Text = "WWWWWWWW", .Font = New Font(FontFamily.GenericSansSerif, 20)}
                           Dim picture As New PictureBox With {.Image = New Bitmap(40, 40)}
                           ' The whole 40×40 bitmap is filled lime, so any pixel of the picture's
                           ' printed area can be compared with one colour.
                           Graphics.FromImage(picture.Image).Clear(Color.Lime)
                           Dim group As New GroupBox With {.Size = New Size(200, 100)}
                           ' The red child is 60×30 at 50,30 inside the 200×100 group; only
                           ' printing the group as an image can carry it onto the page.
                           group.Controls.Add(New Label With {.BackColor = Color.Red, .Location = New Point(50, 30), .Size = New Size(60, 30)})
                           form.Controls.AddRange(New Control() {caption, picture, group})
                           form.Show()
                           printer.SetPrint(caption, True)
                           ' A black fore colour makes the text pass IsDark, which needs each of
                           ' R, G and B below 110.
                           printer.SetForeColour(caption, Color.Black)
                           printer.SetBoundingRectangle(caption, New Rectangle(0, 0, 400, 60))
                           printer.SetPrint(picture, True)
                           printer.SetPrintMethod(picture, ControlPrintMethods.PrintAsImage)
                           ' The picture's box starts at 0,100 and matches its 40×40 size, so page
                           ' point 20,120 lies in the middle of the lime.
                           printer.SetBoundingRectangle(picture, New Rectangle(0, 100, 40, 40))
                           printer.SetPrint(group, True)
                           printer.SetPrintMethod(group, ControlPrintMethods.PrintAsImage)
                           ' The group's box starts at 0,200, which puts its child at page 50..110
                           ' by 230..260; point 80,245 falls on the red label.
                           printer.SetBoundingRectangle(group, New Rectangle(0, 200, 200, 100))
                           ' A picture smaller than its box, kept to the box's bottom right.
                           Dim corner As New PictureBox With {.Image = picture.Image}
                           form.Controls.Add(corner)
                           printer.SetPrint(corner, True)
                           printer.SetPrintMethod(corner, ControlPrintMethods.PrintAsImage)
                           ' A 40×40 picture in a 100×100 box at 300,100 covers x 360..400 and y
                           ' 160..200 once it is aligned right and bottom.
                           printer.SetBoundingRectangle(corner, New Rectangle(300, 100, 100, 100))
                           printer.SetHorizontalAlignment(corner, HorizontalAlignments.Right)
                           printer.SetVerticalAlignment(corner, VerticalAlignments.Bottom)

                           ' Single also asserts that everything fits on one physical page.
                           Dim page As Bitmap = PrintedPages(printer).Single
                           Assert.True(CountPixels(page, New Rectangle(0, 0, 400, 60), AddressOf IsDark) > 50)
                           Assert.Equal(Color.Lime.ToArgb, page.GetPixel(20, 120).ToArgb)
                           ' The group's child label lies at 50..110 x 30..60 inside the group.
                           Assert.Equal(Color.Red.ToArgb, page.GetPixel(80, 245).ToArgb)
                           ' 380,180 lies inside the bottom-right 40×40 of the corner box.
                           Assert.Equal(Color.Lime.ToArgb, page.GetPixel(380, 180).ToArgb)
                           ' Columns 300..359 are the part of the corner box the picture leaves
                           ' uncovered, so no lime may appear there.
                           Assert.Equal(0, CountPixels(page, New Rectangle(300, 100, 60, 100), Function(c) c.ToArgb = Color.Lime.ToArgb))
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' Each of the four owner-drawn labels uses one multi-page method across three logical pages.
    ''' The handlers log which labels OwnerDrawnControlPrint drew before each PagePrinted, sorted so
    ''' that drawing order does not matter.
    ''' </summary>
    <Fact>
    Public Sub LogicalPagesPickEachPagesControls()
        OnUiThread(Sub()
                       Using form As New Form, components As New System.ComponentModel.Container
                           Dim printer As New FormPrintHelperComponent(components)
                           ' Order matters: form.Controls(3) is the fourth label added, the one
                           ' using PrintOnlyOnSpecifiedLogicalPages.
                           Dim methods() As MultiPagePrintMethods = {MultiPagePrintMethods.PrintOnEveryPage, MultiPagePrintMethods.PrintOnOddPages, MultiPagePrintMethods.PrintOnEvenPages, MultiPagePrintMethods.PrintOnlyOnSpecifiedLogicalPages}
                           For Each method As MultiPagePrintMethods In methods
                               Dim marker As New Label With {.Text = method.ToString}
                               form.Controls.Add(marker)
                               printer.SetPrint(marker, True)
                               printer.SetPrintMethod(marker, ControlPrintMethods.PrintAsOwnerDrawn)
                               printer.SetMultiPagePrintMethod(marker, method)
                           Next
                           printer.LogicalPages = 3
                           ' The print-on-pages list has one entry per logical page (the saved
                           ' code below shows two entries for two pages). Index 2 is logical page
                           ' 3, the only page that label is set for.
                           printer.GetPrintOnPages(form.Controls(3))(2) = True
                           Dim pages As New List(Of String)
                           Dim current As New List(Of String)
                           ' current gathers the labels drawn since the last PagePrinted, which
                           ' turns them into one line for that page and then empties the list.
                           AddHandler printer.OwnerDrawnControlPrint, Sub(sender, e) current.Add(e.ControlSetting.GetControlText)
                           AddHandler printer.PagePrinted, Sub(sender, e)
                                                               current.Sort(StringComparer.Ordinal)
                                                               pages.Add(e.LogicalPageNumber & ": " & String.Join(" ", current.ToArray))
                                                               current.Clear()
                                                           End Sub

                           PrintedPages(printer)
                           ' Pages 1 and 3 are odd and page 2 is even. The every-page label
                           ' appears on all three, and the specified-pages label only on page 3.
                           ' Each line is in ordinal order.
                           Assert.Equal(New String() {"1: PrintOnEveryPage PrintOnOddPages",
                                                      "2: PrintOnEvenPages PrintOnEveryPage",
                                                      "3: PrintOnEveryPage PrintOnOddPages PrintOnlyOnSpecifiedLogicalPages"}, pages.ToArray)
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' Twenty lines cannot fit a box one inch high. With CreateNewPage the text goes on over
    ''' further physical pages, all counted as logical page 1, and both boxes show text on every one
    ''' of them.
    ''' </summary>
    <Fact>
    Public Sub OverflowingTextGoesOnOverFurtherPhysicalPages()
        OnUiThread(Sub()
                       Using form As New Form, components As New System.ComponentModel.Container
                           Dim printer As New FormPrintHelperComponent(components)
                           Dim lines() As String = Enumerable.Range(1, 20).Select(Function(n) "Line " & n).ToArray
                           Dim notes As New TextBox With {.Multiline = True, .Lines = lines}
                           Dim rich As New RichTextBox With {.Lines = lines}
                           form.Controls.AddRange(New Control() {notes, rich})
                           ' The rich text box is printed as plain text, so its overflow is
                           ' checked just like the text box's.
                           printer.SetRichTextBoxPrintMethod(rich, RTFControlPrintSetting.RichTextBoxPrintMethods.PlainText)
                           For Each box As Control In New Control() {notes, rich}
                               printer.SetPrint(box, True)
                               printer.SetForeColour(box, Color.Black)
                               printer.SetDataOverflowAction(box, DataOverflowActions.CreateNewPage)
                           Next
                           printer.SetBoundingRectangle(notes, New Rectangle(0, 0, 300, 100))
                           printer.SetBoundingRectangle(rich, New Rectangle(400, 0, 300, 100))
                           Dim logicalPages As New List(Of Integer)
                           AddHandler printer.PagePrinted, Sub(sender, e) logicalPages.Add(e.LogicalPageNumber)

                           Dim pages As List(Of Bitmap) = PrintedPages(printer)
                           ' More than one page proves the overflow created pages instead of
                           ' cutting the text.
                           Assert.True(pages.Count > 1)
                           Assert.All(logicalPages, Sub(n) Assert.Equal(1, n))
                           Assert.All(pages, Sub(page)
                                                 ' Both boxes have dark text on every page, so they
                                                 ' continue side by side rather than one after the
                                                 ' other.
                                                 Assert.True(CountPixels(page, New Rectangle(0, 0, 300, 100), AddressOf IsDark) > 0)
                                                 Assert.True(CountPixels(page, New Rectangle(400, 0, 300, 100), AddressOf IsDark) > 0)
                                             End Sub)

                           ' Truncated, each box keeps to one page.
                           printer.SetDataOverflowAction(notes, DataOverflowActions.TruncateToFit)
                           printer.SetDataOverflowAction(rich, DataOverflowActions.TruncateToFit)
                           ' TruncateToFit drops whatever does not fit, so the job is a single
                           ' page.
                           Assert.Single(PrintedPages(printer))

                           ' Printed as an image, the rich text box keeps to one page whatever text it holds.
                           printer.SetDataOverflowAction(rich, DataOverflowActions.CreateNewPage)
                           printer.SetPrintMethod(rich, ControlPrintMethods.PrintAsImage)
                           ' Cancelling from physical page 5 on bounds the job. The single page
                           ' that follows shows the image print made no overflow pages, while the
                           ' text box stays truncated.
                           AddHandler printer.PagePrinted, Sub(sender, e) e.Cancel = e.PhysicalPageNumber >= 5
                           Assert.Single(PrintedPages(printer))
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub PaperKindSetsThePrintedPagesSize()
        OnUiThread(Sub()
                       Using form As New Form, components As New System.ComponentModel.Container
                           Dim printer As New FormPrintHelperComponent(components)
                           Dim caption As New Label With {.Text = "Page"}
                           form.Controls.Add(caption)
                           printer.SetPrint(caption, True)
                           printer.PaperKind = Printing.PaperKind.Letter

                           ' Letter paper is 8.5 by 11 inches, which at one pixel per hundredth of
                           ' an inch gives 850 × 1100.
                           Assert.Equal(New Size(850, 1100), PrintedPages(printer).Single.Size)
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub CancelInPagePrintedEndsTheJob()
        OnUiThread(Sub()
                       Using form As New Form, components As New System.ComponentModel.Container
                           Dim printer As New FormPrintHelperComponent(components)
                           Dim caption As New Label With {.Text = "Page"}
                           form.Controls.Add(caption)
                           printer.SetPrint(caption, True)
                           printer.LogicalPages = 3
                           AddHandler printer.PagePrinted, Sub(sender, e) e.Cancel = True

                           ' There are three logical pages, but the cancel set in the first
                           ' PagePrinted stops the job after page one.
                           Assert.Single(PrintedPages(printer))
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub OwnerDrawnControlIsDrawnByTheHandlerOnThePage()
        OnUiThread(Sub()
                       Using form As New Form, components As New System.ComponentModel.Container
                           Dim printer As New FormPrintHelperComponent(components)
                           Dim total As New Label With {.Text = "Total"}
                           form.Controls.Add(total)
                           printer.SetPrint(total, True)
                           printer.SetPrintMethod(total, ControlPrintMethods.PrintAsOwnerDrawn)
                           printer.SetBoundingRectangle(total, New Rectangle(100, 100, 50, 20))
                           Dim drawnText As String = Nothing
                           AddHandler printer.OwnerDrawnControlPrint, Sub(sender, e)
                                                                          drawnText = e.ControlSetting.GetControlText
                                                                          ' The handler gets the control's setting and the
                                                                          ' page's Graphics. Filling the 50×20 box at 100,100
                                                                          ' makes its centre, 125,110, blue.
                                                                          e.Canvas.FillRectangle(Brushes.Blue, e.ControlSetting.BoundingRectangle)
                                                                      End Sub

                           Dim page As Bitmap = PrintedPages(printer).Single
                           Assert.Equal("Total", drawnText)
                           Assert.Equal(Color.Blue.ToArgb, page.GetPixel(125, 110).ToArgb)
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub PrintAfterAPreviewReachesThePrinter()
        ' started is one second before now, so a PDF stamped within that second still counts as
        ' new.
        Dim started As Date = Date.Now.AddSeconds(-1)
        OnUiThread(Sub()
                       Using form As New Form, components As New System.ComponentModel.Container
                           Dim printer As New FormPrintHelperComponent(components)
                           Dim caption As New Label With {.Text = "Page"}
                           form.Controls.Add(caption)
                           printer.SetPrint(caption, True)
                           Dim previews As New List(Of Form)
                           ' Answering's timer finds the modal preview window and hands it to this
                           ' answer, which records it and closes it so that Preview returns.
                           Answering(AddressOf printer.Preview, Sub(dialog)
                                                                    previews.Add(dialog)
                                                                    dialog.Close()
                                                                End Sub)
                           Assert.IsType(Of PrintPreviewDialog)(previews.Single)
                           ' Print runs after the preview has closed, showing that a preview does
                           ' not stop the job reaching the printer.
                           printer.Print()
                       End Using
                   End Sub)
        ' The wait runs after OnUiThread has returned, so up to a minute of polling does not hold
        ' the shared UI thread.
        Assert.True(PdfPrintedSince(started))
    End Sub

    <Fact>
    Public Sub UnknownPropertyToPrintAndNoLogicalPagesAreRefused()
        Using form As New Form, components As New System.ComponentModel.Container
            Dim printer As New FormPrintHelperComponent(components)
            Dim caption As New Label
            form.Controls.Add(caption)

            ' A bad property name and a zero page count each throw ArgumentException and leave the
            ' earlier value in place. That value is Text and 1, the defaults, since neither was
            ' set before.
            Assert.Throws(Of ArgumentException)(Sub() printer.SetPropertyToPrint(caption, "Txt"))
            Assert.Equal("Text", printer.GetPropertyToPrint(caption))
            Assert.Throws(Of ArgumentException)(Sub() printer.LogicalPages = 0)
            Assert.Equal(1, printer.LogicalPages)
        End Using
    End Sub

    <Fact>
    Public Sub TableColumnFormatsFollowTheGridsColumns()
        Using form As New Form, components As New System.ComponentModel.Container
            Dim printer As New FormPrintHelperComponent(components)
            Dim grid As New DataGridView
            grid.Columns.Add("Gift", "Gift")
            grid.Columns.Add("Price", "Price")
            grid.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomCenter
            grid.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Dim oldGrid As New DataGrid
            form.Controls.AddRange(New Control() {grid, oldGrid})

            ' Each format comes from a grid column, in column order. The content alignment is
            ' split into two parts: BottomCenter gives Bottom and Centre, and MiddleRight gives
            ' Centre and Right. Each format also carries the grid's font.
            Dim formats As GridColumnFormatCollection = printer.GetTableColumnFormats(grid)
            Assert.Equal(2, formats.Count)
            Assert.Equal(VerticalAlignments.Bottom, formats(0).VerticalAlignment)
            Assert.Equal(HorizontalAlignments.Centre, formats(0).HorizontalAlignment)
            Assert.Equal(VerticalAlignments.Centre, formats(1).VerticalAlignment)
            Assert.Equal(HorizontalAlignments.Right, formats(1).HorizontalAlignment)
            Assert.Equal(grid.Font, formats(1).Font)
            ' A DataGrid without a table style has no column formats.
            Assert.Empty(printer.GetTableColumnFormats(oldGrid))
        End Using
    End Sub

    <Fact>
    Public Sub SaveAsCodeWritesTheSettingsToTheChosenFile()
        OnUiThread(Sub()
                       Using form As New Form, components As New System.ComponentModel.Container
                           Dim printer As New FormPrintHelperComponent(components)
                           Dim lblName As New Label With {.Name = "lblName"}
                           form.Controls.Add(lblName)
                           printer.SetPrint(lblName, True)
                           printer.SetBoundingRectangle(lblName, New Rectangle(1, 2, 3, 4))
                           printer.SetForeColour(lblName, Color.FromArgb(255, 1, 2, 3))
                           ' The value is Wish "list"; in the generated code its quotes are
                           ' doubled as VB string syntax requires.
                           printer.DocumentName = "Wish ""list"""
                           ' Two logical pages give the print-on-pages list its two False entries
                           ' in the output.
                           printer.LogicalPages = 2
                           ' A fresh name in the temp folder means the file's absence after Cancel
                           ' shows nothing was written.
                           Dim path As String = IO.Path.Combine(IO.Path.GetTempPath, Guid.NewGuid.ToString & ".vb")

                           ' Cancel in the save dialog writes nothing. Giving a file name writes
                           ' one statement per setting, naming each control as Me plus its Name
                           ' and spelling values with full type names.
                           Answering(AddressOf printer.SaveAsCode, Press("Cancel"))
                           Assert.False(IO.File.Exists(path))
                           Answering(AddressOf printer.SaveAsCode, FileName(path))

                           Dim code() As String = IO.File.ReadAllLines(path)
                           Assert.Contains(".SetPrint(Me.lblName, True)", code)
                           Assert.Contains(".SetBoundingRectangle(Me.lblName, New System.Drawing.Rectangle(1, 2, 3, 4))", code)
                           Assert.Contains(".SetForeColour(Me.lblName, System.Drawing.Color.FromArgb(255, 1, 2, 3))", code)
                           Assert.Contains(".SetPrintOnPages(Me.lblName, New System.Collections.Generic.List(Of Boolean)(New Boolean() {False, False}))", code)
                           ' Rich-text and table-column settings are left out for a label, which
                           ' has neither.
                           Assert.DoesNotContain(code, Function(line) line.Contains("RichTextBoxPrintMethod") OrElse line.Contains("TableColumnFormats"))
                           ' The file ends with the component's own properties in this order.
                           ' PaperKind A4 and Landscape False are written even though this test
                           ' never sets them.
                           Assert.Equal(New String() {".DocumentName = ""Wish """"list""""""", ".PaperKind = System.Drawing.Printing.PaperKind.A4", ".Landscape = False", ".LogicalPages = 2"}, code.Skip(code.Length - 4).ToArray)
                           IO.File.Delete(path)
                       End Using
                   End Sub)
    End Sub

End Class
