Imports EvriTra.ControlPrintSetting

''' <summary>
''' The EvriTra example: a form whose controls FormPrintHelperComponent prints over two logical
''' pages, set up in code the way the designer would, with a button for each of its public calls.
''' </summary>
Public Class ExampleForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Owns Print, which receives it through its constructor in InitializeComponent.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The per-control Set calls in InitializeComponent choose how and where each control is
    ''' printed, and WithEvents lets the handlers below receive this component's
    ''' OwnerDrawnControlPrint and PagePrinted events.
    ''' </summary>
    Friend WithEvents Print As EvriTra.FormPrintHelperComponent
    Friend WithEvents txtWishes As TextBox
    Friend WithEvents rtbLetter As RichTextBox
    Friend WithEvents grdGifts As DataGridView
    Friend WithEvents picStar As PictureBox
    Friend WithEvents lblTotal As Label
    Friend WithEvents btnPreview As Button
    Friend WithEvents btnPrint As Button
    Friend WithEvents btnPrintSetup As Button
    Friend WithEvents btnPageSetup As Button
    Friend WithEvents btnSaveAsCode As Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Print = New EvriTra.FormPrintHelperComponent(Me.components)
        Me.txtWishes = New TextBox
        Me.rtbLetter = New RichTextBox
        Me.grdGifts = New DataGridView
        Me.picStar = New PictureBox
        Me.lblTotal = New Label
        Me.btnPreview = New Button
        Me.btnPrint = New Button
        Me.btnPrintSetup = New Button
        Me.btnPageSetup = New Button
        Me.btnSaveAsCode = New Button
        CType(Me.Print, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtWishes: more lines than its bounding rectangle holds, continued on further pages
        '
        Me.txtWishes.Location = New Point(12, 12)
        Me.txtWishes.Multiline = True
        Me.txtWishes.Name = "txtWishes"
        Me.txtWishes.ScrollBars = ScrollBars.Vertical
        Me.txtWishes.Size = New Size(280, 100)
        Me.txtWishes.Lines = Enumerable.Range(1, 30).Select(Function(n) "Wish " & n & ": something nice").ToArray
        Me.Print.SetBoundingRectangle(Me.txtWishes, New Rectangle(50, 50, 350, 150))
        Me.Print.SetDataOverflowAction(Me.txtWishes, DataOverflowActions.CreateNewPage)
        Me.Print.SetForeColour(Me.txtWishes, Color.Black)
        Me.Print.SetPrint(Me.txtWishes, True)
        '
        'rtbLetter: a RichTextBox printed as plain text, likewise continued
        '
        Me.rtbLetter.Location = New Point(300, 12)
        Me.rtbLetter.Name = "rtbLetter"
        Me.rtbLetter.Size = New Size(280, 100)
        Me.rtbLetter.Lines = Enumerable.Range(1, 30).Select(Function(n) "Dear Santa, line " & n).ToArray
        Me.Print.SetBoundingRectangle(Me.rtbLetter, New Rectangle(450, 50, 330, 150))
        Me.Print.SetDataOverflowAction(Me.rtbLetter, DataOverflowActions.CreateNewPage)
        Me.Print.SetForeColour(Me.rtbLetter, Color.DarkRed)
        Me.Print.SetPrint(Me.rtbLetter, True)
        Me.Print.SetRichTextBoxPrintMethod(Me.rtbLetter, EvriTra.RTFControlPrintSetting.RichTextBoxPrintMethods.PlainText)
        '
        'grdGifts
        '
        Me.grdGifts.Columns.Add("Gift", "Gift")
        Me.grdGifts.Columns.Add("Price", "Price")
        Me.grdGifts.Rows.Add("Bike", "120")
        Me.grdGifts.Rows.Add("Kite", "15")
        Me.grdGifts.Rows.Add("Book", "9")
        Me.grdGifts.Location = New Point(12, 120)
        Me.grdGifts.Name = "grdGifts"
        Me.grdGifts.Size = New Size(280, 120)
        Me.Print.SetBoundingRectangle(Me.grdGifts, New Rectangle(50, 250, 280, 120))
        Me.Print.SetPrint(Me.grdGifts, True)
        Me.Print.SetPrintMethod(Me.grdGifts, ControlPrintMethods.PrintAsImage)
        '
        'picStar: printed as image, on even pages only
        '
        Me.picStar.Image = New Bitmap(100, 100)
        Using g As Graphics = Graphics.FromImage(Me.picStar.Image)
            g.Clear(Color.Gold)
            g.FillEllipse(Brushes.Red, 25, 25, 50, 50)
        End Using
        Me.picStar.Location = New Point(300, 120)
        Me.picStar.Name = "picStar"
        Me.picStar.Size = New Size(100, 100)
        Me.Print.SetBoundingRectangle(Me.picStar, New Rectangle(450, 250, 100, 100))
        Me.Print.SetMultiPagePrintMethod(Me.picStar, MultiPagePrintMethods.PrintOnEvenPages)
        Me.Print.SetPrint(Me.picStar, True)
        Me.Print.SetPrintMethod(Me.picStar, ControlPrintMethods.PrintAsImage)
        '
        'lblTotal: owner drawn by Print_OwnerDrawnControlPrint
        '
        Me.lblTotal.Location = New Point(420, 120)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New Size(160, 20)
        Me.lblTotal.Text = "Total: 3 gifts, 144"
        Me.Print.SetBoundingRectangle(Me.lblTotal, New Rectangle(50, 420, 500, 40))
        Me.Print.SetPrint(Me.lblTotal, True)
        Me.Print.SetPrintMethod(Me.lblTotal, ControlPrintMethods.PrintAsOwnerDrawn)
        '
        'Buttons, one for each public call of Print
        '
        Dim x As Integer = 12
        For Each button As Button In New Button() {Me.btnPreview, Me.btnPrint, Me.btnPrintSetup, Me.btnPageSetup, Me.btnSaveAsCode}
            button.Location = New Point(x, 250)
            button.Size = New Size(106, 23)
            x += 114
            Me.Controls.Add(button)
        Next
        Me.btnPreview.Text = "Preview"
        Me.btnPrint.Text = "Print"
        Me.btnPrintSetup.Text = "Print setup"
        Me.btnPageSetup.Text = "Page setup"
        Me.btnSaveAsCode.Text = "Save as code"
        '
        'Print
        '
        Me.Print.DocumentName = "EvriTra example"
        Me.Print.LogicalPages = 2
        '
        'ExampleForm
        '
        Me.ClientSize = New Size(592, 285)
        Me.Controls.AddRange(New Control() {Me.txtWishes, Me.rtbLetter, Me.grdGifts, Me.picStar, Me.lblTotal})
        Me.Name = "ExampleForm"
        Me.Text = "EvriTra example"
        CType(Me.Print, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    ''' <summary>
    ''' Raised for lblTotal, the one control set to PrintAsOwnerDrawn; the text is drawn in navy
    ''' inside the rectangle given to SetBoundingRectangle, (50, 420, 500, 40), not where the label
    ''' sits on the form at (420, 120).
    ''' </summary>
    Private Sub Print_OwnerDrawnControlPrint(ByVal sender As Object, ByVal e As EvriTra.OwnerPrintControlEventArgs) Handles Print.OwnerDrawnControlPrint
        e.Canvas.DrawString(e.ControlSetting.GetControlText, e.ControlSetting.PrintFont, Brushes.Navy, e.ControlSetting.BoundingRectangle)
    End Sub

    ''' <summary>
    ''' Leaves e.Cancel unset, so the job runs on to its last page while the console shows how
    ''' logical and physical page numbers pair up for this two-logical-page document.
    ''' </summary>
    Private Sub Print_PagePrinted(ByVal sender As Object, ByVal e As EvriTra.PagePrintedEventArgs) Handles Print.PagePrinted
        Console.WriteLine("Printed logical page " & e.LogicalPageNumber & ", physical page " & e.PhysicalPageNumber)
    End Sub

    ''' <summary>
    ''' Each button handler is a single call on Print, so every public call of the component can be
    ''' tried with no other setup.
    ''' </summary>
    Private Sub btnPreview_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPreview.Click
        Me.Print.Preview()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        Me.Print.Print()
    End Sub

    Private Sub btnPrintSetup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrintSetup.Click
        Me.Print.PrintSetup()
    End Sub

    Private Sub btnPageSetup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPageSetup.Click
        Me.Print.PageSetup()
    End Sub

    Private Sub btnSaveAsCode_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSaveAsCode.Click
        Me.Print.SaveAsCode()
    End Sub

End Class
