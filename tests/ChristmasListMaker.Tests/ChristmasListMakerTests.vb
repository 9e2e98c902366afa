Imports System.IO
Imports Christmas_List_Maker
Imports ListFile = Christmas_List_Maker.INIFile.INIFile

''' <summary>
''' The program's jobs through its own forms as it joins them: the default instances Form1,
''' P1Preview, frmAbout and Uploader1, with each modal dialog answered as a user would.
''' </summary>
Public Class ChristmasListMakerTests

    ''' <summary>
    ''' Each test meets the program's windows new, as a new start of the program does.
    ''' </summary>
    Public Sub New()
        ' With each default instance set to Nothing, the next read of that My.Forms property
        ' builds a fresh form, so a window left filled by one test does not reach the next.
        OnUiThread(Sub()
                       With Christmas_List_Maker.My.MyProject.Forms
                           .Form1 = Nothing
                           .P1Preview = Nothing
                           .Uploader1 = Nothing
                           .frmAbout = Nothing
                       End With
                   End Sub)
    End Sub

    ''' <summary>
    ''' Every read goes through My.Forms, so once the program builds a new Form1 this returns that
    ''' window rather than an earlier one.
    ''' </summary>
    Private ReadOnly Property MainForm() As Form1
        Get
            Return Christmas_List_Maker.My.MyProject.Forms.Form1
        End Get
    End Property

    Private ReadOnly Property Preview() As P1Preview
        Get
            Return Christmas_List_Maker.My.MyProject.Forms.P1Preview
        End Get
    End Property

    Private ReadOnly Property Settings() As Christmas_List_Maker.My.MySettings
        Get
            ' The program's saved user settings; a test that changes Colour calls Save so that the
            ' program's next start reads the change.
            Return Christmas_List_Maker.My.MySettings.Default
        End Get
    End Property

    Private Shared Function TempFolder() As String
        ' Each call makes a new folder named by a fresh GUID, so two calls never share a folder
        ' and one test's files never meet another's.
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString)).FullName
    End Function

    ''' <summary>
    ''' A picture file filled with one colour.
    ''' </summary>
    Private Shared Function NewPicture(ByVal fileName As String, ByVal colour As Color) As String
        ' Each call gets its own TempFolder, so two pictures with the same file name, as EmailList
        ' makes, sit side by side without clashing.
        Dim picturePath As String = Path.Combine(TempFolder, fileName)
        Using picture As New Bitmap(130, 94)
            ' The whole picture is one colour, so any pixel read back, such as (0, 0) in the
            ' upload test, tells which picture the file holds.
            Graphics.FromImage(picture).Clear(colour)
            picture.Save(picturePath, Imaging.ImageFormat.Png)
        End Using
        Return picturePath
    End Function

    Private Shared Function NewListFile(ByVal name As String) As String
        Dim listPath As String = Path.Combine(TempFolder, "list.clst")
        ' Items 2 to 9 are missing from the file and should load empty, and the separate Item 10
        ' section checks that page 10 is filled from its own section rather than mistaken for Item
        ' 1.
        File.WriteAllText(listPath, "[Settings]" & vbLf & "Name=" & name & vbLf & "[Item 1]" & vbLf & "Picture=/pics/bike.png" & vbLf & "Name=Red bike" & vbLf & "Notes=With a bell" & vbLf & "[Item 10]" & vbLf & "Name=Kite" & vbLf & "Notes=Big one" & vbLf)
        Return listPath
    End Function

    ''' <summary>
    ''' Starts the program as its users do, with these arguments. Once its main window is up, reads
    ''' what look gives and closes the window, which ends the program.
    ''' </summary>
    Private Function StartAndRead(ByVal args() As String, ByVal look As Func(Of String)) As String
        Dim seen As String = Nothing
        ' Main does not return until the program ends, so look has to run from a Tick raised by
        ' the program's own message loop, 300 ms after the timer starts.
        Using timer As New Timer With {.Interval = 300}
            AddHandler timer.Tick, Sub()
                                       ' The timer is stopped first, so a later tick cannot run
                                       ' look or Close a second time while the program shuts down.
                                       timer.Stop()
                                       seen = look()
                                       MainForm.Close()
                                   End Sub
            timer.Start()
            ' Runs the program's own start-up with these arguments, so command-line handling and
            ' the saved settings take effect exactly as for a user.
            Christmas_List_Maker.My.MyApplication.Main(args)
        End Using
        ' Stays Nothing if the main window closed before the first tick.
        Return seen
    End Function

    <Fact>
    Public Sub StartLoadsTheListGivenWithSlashFInTheSavedColour()
        Dim listPath As String = NewListFile("Sam")
        OnUiThread(Sub()
                       Settings.Colour = "Blue"
                       Settings.Save()
                       ' The colour saved as Blue is expected to show as SkyBlue, so the saved
                       ' name and the window's colour name differ; Item 10's notes land in
                       ' P10txtNotes1.
                       Dim seen As String = StartAndRead(New String() {"/f", listPath}, Function() String.Join("|", MainForm.txtName.Text, MainForm.P1txtItem1.Text, MainForm.P1txtNotes1.Text, MainForm.P1txtPicture1.Text, MainForm.P10txtNotes1.Text, MainForm.BackColor.Name))
                       Assert.Equal("Sam|Red bike|With a bell|/pics/bike.png|Big one|SkyBlue", seen)
                   End Sub)
    End Sub

    <Fact>
    Public Sub ChosenColourRecoloursTheWindowAndComesBackAtTheNextStart()
        OnUiThread(Sub()
                       Settings.Colour = "Green"
                       Settings.Save()
                       Dim chosen As String = StartAndRead(New String() {}, Function()
                                                                               ' Setting SelectedItem is expected both to recolour
                                                                               ' the window and to store the choice in Settings,
                                                                               ' hence Red for both.
                                                                               MainForm.cboColours.SelectedItem = "Red"
                                                                               Return MainForm.BackColor.Name & " " & Settings.Colour
                                                                           End Function)
                       Assert.Equal("Red Red", chosen)
                   End Sub)
        OnUiThread(Sub()
                       ' Only what the program saved on exit is read back.
                       Settings.Reload()
                       ' From the saved value, the second start is expected to paint the window
                       ' Red and show Red in the list.
                       Assert.Equal("Red Red", StartAndRead(New String() {}, Function() MainForm.BackColor.Name & " " & MainForm.cboColours.Text))
                   End Sub)
    End Sub

    <Fact>
    Public Sub OpenLoadsTheChosenListFile()
        Dim listPath As String = NewListFile("Jo")
        OnUiThread(Sub()
                       MainForm.Show()
                       ' Cancel leaves the fields as they are.
                       MainForm.txtName.Text = "Before"
                       ' The click opens the open-file dialog, which is answered with its Cancel
                       ' button.
                       Answering(Sub() ClickOn(MainForm.btnOpen), Press("Cancel"))
                       Assert.Equal("Before", MainForm.txtName.Text)

                       ' The same dialog is answered this time with the list that NewListFile
                       ' wrote.
                       Answering(Sub() ClickOn(MainForm.btnOpen), FileName(listPath))
                       Assert.Equal("Jo", MainForm.txtName.Text)
                       Assert.Equal("Red bike", MainForm.P1txtItem1.Text)
                       Assert.Equal("With a bell", MainForm.P1txtNotes1.Text)
                       Assert.Equal("/pics/bike.png", MainForm.P1txtPicture1.Text)
                       Assert.Equal("Kite", MainForm.P10txtItem1.Text)
                       ' There is no Item 5 section, and INIFile.GetValue gives "" for a missing
                       ' section, so the field is expected empty.
                       Assert.Equal("", MainForm.P5txtItem1.Text)
                       MainForm.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTheFieldsToANewFileAndOverAnExistingOne()
        ' mine.clst does not exist yet, so the first save has to create it.
        Dim listPath As String = Path.Combine(TempFolder, "mine.clst")
        OnUiThread(Sub()
                       MainForm.Show()
                       MainForm.txtName.Text = "Sam"
                       MainForm.P1txtItem1.Text = "Red bike"
                       MainForm.P10txtNotes1.Text = "Big one"
                       Answering(Sub() ClickOn(MainForm.btnSave), FileName(listPath))
                       ' Read back through the program's own INIFile class, the same way the
                       ' program reads lists.
                       Assert.Equal("Sam", ListFile.GetValue("Settings", "Name", listPath))
                       Assert.Equal("Red bike", ListFile.GetValue("Item 1", "Name", listPath))
                       Assert.Equal("Big one", ListFile.GetValue("Item 10", "Notes", listPath))

                       MainForm.P1txtItem1.Text = "Blue bike"
                       ' Emptying a field should write an empty value rather than keep the old
                       ' one, as the check below confirms.
                       MainForm.P10txtNotes1.Text = ""
                       ' A file dialog may have moved the working directory away from the program.
                       Directory.SetCurrentDirectory(TempFolder)
                       Answering(Sub() ClickOn(MainForm.btnSave), FileName(listPath))
                       Assert.Equal("Blue bike", ListFile.GetValue("Item 1", "Name", listPath))
                       Assert.Equal("", ListFile.GetValue("Item 10", "Notes", listPath))
                       ' After two saves there are 11 headers, Settings plus Item 1 to Item 10
                       ' once each, because SetValue replaces a key inside an existing section
                       ' instead of adding the section again.
                       Assert.Equal(11, File.ReadAllLines(listPath).Count(Function(line) line.StartsWith("[")))
                       MainForm.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub NewAndClearEmptyTheNameAndAllTenItems()
        OnUiThread(Sub()
                       MainForm.Show()
                       ' The pattern P#*txt* matches P, one digit, then anything containing txt,
                       ' so P10 fields match as well; 31 is the name plus three fields for each of
                       ' the ten items.
                       Dim fields As List(Of TextBox) = AllControls(MainForm).OfType(Of TextBox).Where(Function(box) box.Name = "txtName" OrElse box.Name Like "P#*txt*").ToList
                       Assert.Equal(31, fields.Count)
                       ' The same fill-then-click check runs for btnNew and then btnReset, so each
                       ' button must clear every field on its own.
                       For Each button As Control In New Control() {MainForm.btnNew, MainForm.btnReset}
                           fields.ForEach(Sub(box) box.Text = "filled")
                           ClickOn(button)
                           Assert.All(fields, Sub(box) Assert.Equal("", box.Text))
                       Next
                       MainForm.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub EachBrowseButtonFillsItsOwnItemsPicture()
        Dim folder As String = TempFolder()
        OnUiThread(Sub()
                       MainForm.Show()
                       With MainForm
                           ' The browse buttons are not numbered like the pages: odd buttons 1 to
                           ' 9 go to pages 1 to 5, and even buttons 2 to 10 go to pages 6 to 10.
                           Dim targets As New Dictionary(Of Control, TextBox) From {
                               {.btnBrowse1, .P1txtPicture1}, {.btnBrowse3, .P2txtPicture1}, {.btnBrowse5, .P3txtPicture1},
                               {.btnBrowse7, .P4txtPicture1}, {.btnBrowse9, .P5txtPicture1}, {.btnBrowse2, .P6txtPicture1},
                               {.btnBrowse4, .P7txtPicture1}, {.btnBrowse6, .P8txtPicture1}, {.btnBrowse8, .P9txtPicture1},
                               {.btnBrowse10, .P10txtPicture1}}
                           For Each target As KeyValuePair(Of Control, TextBox) In targets
                               ' Each picture is named after its button, so a button that fills
                               ' the wrong item shows up as the wrong path.
                               Dim picturePath As String = Path.Combine(folder, target.Key.Name & ".png")
                               ' An empty file is enough, because only the chosen path is checked
                               ' in the field.
                               File.WriteAllBytes(picturePath, New Byte() {})
                               Answering(Sub() ClickOn(target.Key), FileName(picturePath))
                               Assert.Equal(picturePath, target.Value.Text)
                           Next
                       End With
                       MainForm.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub PreviewShowsTheListPageWithHeadingAndEachItem()
        Dim picturePath As String = NewPicture("bike.png", Color.Red)
        OnUiThread(Sub()
                       MainForm.Show()
                       MainForm.txtName.Text = "Sam"
                       MainForm.P1txtItem1.Text = "Red bike"
                       MainForm.P1txtNotes1.Text = "With a bell"
                       MainForm.P1txtPicture1.Text = picturePath
                       ClickOn(MainForm.btnPreview)
                       ' What Timer1's tick calls is called here, rather than waiting for it.
                       MainForm.Timer1.Enabled = False
                       Assert.True(Preview.Visible)
                       Assert.Equal("Sam's Christmas List " & Date.Now.Year, Preview.Label1.Text)
                       Assert.Equal("Red bike", Preview.P1Name1.Text)
                       Assert.Equal("With a bell", Preview.P1Notes1.Text)
                       ' The picture box should end up with a loaded image other than its
                       ' InitialImage, and the test waits for that before rendering the page.
                       WaitFor(Function() Preview.P1Picture1.Image IsNot Nothing AndAlso Preview.P1Picture1.Image IsNot Preview.P1Picture1.InitialImage)

                       ' Single expects exactly one page for this list with one filled item.
                       Dim page As Bitmap = PrintedPages(Preview.Print).Single
                       ' The heading band, then item 1's box at (7, 41, 381, 158): its picture, and its
                       ' name and notes below that.
                       Assert.True(CountPixels(page, New Rectangle(0, 0, 827, 35), Function(c) c.ToArgb <> Color.White.ToArgb) > 100)
                       ' The red picture is expected to cover more than 5000 of the 38100 pixels
                       ' (381 by 100) in the top band of item 1's box.
                       Assert.True(CountPixels(page, New Rectangle(7, 41, 381, 100), Function(c) c.ToArgb = Color.Red.ToArgb) > 5000)
                       ' The name and notes are found as dark pixels in the 58 rows under the
                       ' picture band, rows 141 to 198.
                       Assert.True(CountPixels(page, New Rectangle(7, 141, 381, 58), AddressOf IsDark) > 100)

                       Dim dialogs As New List(Of Form)
                       ' Every window the preview opens is recorded and closed straight away;
                       ' exactly one PrintPreviewDialog is expected.
                       Answering(Sub() Preview.Print.Preview(), Sub(dialog)
                                                                    dialogs.Add(dialog)
                                                                    dialog.Close()
                                                                End Sub)
                       Preview.Close()
                       Assert.IsType(Of PrintPreviewDialog)(dialogs.Single)
                       MainForm.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub PrintSendsTheListPageToTheDefaultPrinter()
        ' Set one second early, so a print finished within the same second as the start still
        ' counts.
        Dim started As Date = Date.Now.AddSeconds(-1)
        OnUiThread(Sub()
                       MainForm.Show()
                       MainForm.txtName.Text = "Sam"
                       MainForm.P1txtItem1.Text = "Red bike"
                       ClickOn(MainForm.btnPrint)
                       ' What Timer2's tick calls is called here, rather than waiting for it.
                       MainForm.Timer2.Enabled = False
                       ' The window title marks this as the printing path rather than the preview
                       ' path.
                       Assert.Equal("Printing. . .", Preview.Text)
                       Assert.Equal("Red bike", Preview.P1Name1.Text)
                       Preview.Print.Print()
                       Preview.Close()
                       MainForm.Close()
                   End Sub)
        Assert.True(PdfPrintedSince(started))
    End Sub

    <Fact>
    Public Sub AboutShowsTheTitleAndVersion()
        OnUiThread(Sub()
                       MainForm.Show()
                       ClickOn(MainForm.btnAbout)
                       Dim about As frmAbout = Christmas_List_Maker.My.MyProject.Forms.frmAbout
                       Assert.True(about.Visible)
                       Assert.Equal("Christmas List Maker", about.lblTitle.Text)
                       Assert.StartsWith("Version ", about.lblVersion.Text)
                       ' PerformClick goes through btnOK's Click handler, which closes the window.
                       about.btnOK.PerformClick()
                       Assert.False(about.Visible)
                       MainForm.Close()
                   End Sub)
    End Sub

    ''' <summary>
    ''' The list's file name that the E-mail window put in the mailed viewer link.
    ''' </summary>
    Private linkedFile As String

    ''' <summary>
    ''' Fills the main window as a user would, with two pictures of the same name from different
    ''' folders, and, with the working directory moved away as a file dialog may, answers the
    ''' E-mail window with this address. Gives the messages shown and the program's folder.
    ''' </summary>
    Private Function EmailList(ByVal name As String, ByVal address As String, ByRef messages As List(Of String)) As String
        ' Both files are named my picture.png but differ in folder and colour, so the upload must
        ' keep them apart; the space is expected to be dropped, giving mypicture.png.
        Dim bike As String = NewPicture("my picture.png", Color.Red)
        Dim kite As String = NewPicture("my picture.png", Color.Blue)
        Dim shown As List(Of String) = Nothing
        Dim programFolder As String = Nothing
        OnUiThread(Sub()
                       MainForm.Show()
                       MainForm.txtName.Text = name
                       MainForm.P1txtItem1.Text = "Red bike"
                       MainForm.P1txtPicture1.Text = bike
                       MainForm.P6txtItem1.Text = "Kite"
                       MainForm.P6txtPicture1.Text = kite
                       Directory.SetCurrentDirectory(TempFolder)
                       shown = Answering(Sub() ClickOn(MainForm.btnEmail), Sub(window)
                                                                              ' The E-mail window is expected to hold exactly one
                                                                              ' text box, which takes the address.
                                                                              AllControls(window).OfType(Of TextBox).Single.Text = address
                                                                              Press("E-Mail")(window)
                                                                              ' The field is not public, so it is read by
                                                                              ' reflection while the window is still open.
                                                                              linkedFile = CStr(GetType(Uploader1).GetField("upload2", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(window))
                                                                              window.Close()
                                                                          End Sub)
                       ' The program folder is read before the window closes, so the caller can
                       ' look there for leftover copies.
                       programFolder = MainForm.progpath
                       MainForm.Close()
                   End Sub)
        messages = shown
        Return programFolder
    End Function

    <Fact>
    Public Sub EmailUploadsTheListAndItsPicturesAndRemovesTheCopies()
        Dim uploads As String = TempFolder()
        ' Points uploads at a fresh folder, so every file found there came from this test.
        Environment.SetEnvironmentVariable("CHRISTMASLIST_UPLOADS", uploads)
        Dim messages As List(Of String) = Nothing
        Dim programFolder As String = EmailList("Mail Test", "sam@example.com", messages)

        Assert.Empty(messages)
        Dim listPath As String = Directory.GetFiles(uploads, "*.clst").Single
        ' The space in the list name becomes an underscore in the uploaded file name, so Mail Test
        ' starts the name as Mail_Test_.
        Assert.StartsWith("Mail_Test_", Path.GetFileName(listPath))
        Assert.Equal("Mail Test", ListFile.GetValue("Settings", "Name", listPath))
        Assert.Equal("Kite", ListFile.GetValue("Item 6", "Name", listPath))
        ' The Picture value is a file name that is combined with the uploads folder below.
        Assert.EndsWith("mypicture.png", ListFile.GetValue("Item 1", "Picture", listPath))
        Using bike As New Bitmap(Path.Combine(uploads, ListFile.GetValue("Item 1", "Picture", listPath))), kite As New Bitmap(Path.Combine(uploads, ListFile.GetValue("Item 6", "Picture", listPath)))
            ' Red at item 1 and blue at item 6 show that the two same-named pictures were neither
            ' swapped nor overwritten.
            Assert.Equal(Color.Red.ToArgb, bike.GetPixel(0, 0).ToArgb)
            Assert.Equal(Color.Blue.ToArgb, kite.GetPixel(0, 0).ToArgb)
        End Using
        ' No Mail_Test_ copy should remain in the program folder after a successful send.
        Assert.Empty(Directory.GetFiles(programFolder, "Mail_Test_*"))
        ' The mailed viewer link names the uploaded list.
        Assert.Equal(Path.GetFileName(listPath), linkedFile)
    End Sub

    <Fact>
    Public Sub EmailThatCannotUploadSaysSoAndKeepsTheCopies()
        ' A file stands where the uploads folder should be, so Directory.CreateDirectory throws
        ' and the upload fails.
        Dim notAFolder As String = Path.Combine(TempFolder, "uploads")
        File.WriteAllText(notAFolder, "")
        Environment.SetEnvironmentVariable("CHRISTMASLIST_UPLOADS", notAFolder)
        Dim messages As List(Of String) = Nothing
        Dim programFolder As String = EmailList("No Upload", "sam@example.com", messages)

        Assert.Equal(New String() {"The list could not be sent, please try again"}, messages.ToArray)
        Dim copies() As String = Directory.GetFiles(programFolder, "No_Upload_*")
        ' Three copies are expected to remain: the list and its two pictures.
        Assert.Equal(3, copies.Length)
        ' The copies are deleted here because the program leaves them in its own folder, which
        ' later tests share.
        For Each copy As String In copies
            File.Delete(copy)
        Next
    End Sub

    <Fact>
    Public Sub EmailRefusesAnAddressWithoutAnAt()
        Dim uploads As String = TempFolder()
        Environment.SetEnvironmentVariable("CHRISTMASLIST_UPLOADS", uploads)
        Dim messages As List(Of String) = Nothing
        Dim programFolder As String = EmailList("No At", "sam.example.com", messages)

        ' An address without an @ stops the send before any upload, so the uploads folder stays
        ' empty.
        Assert.Equal(New String() {"Please enter a valid e-mail address"}, messages.ToArray)
        Assert.Empty(Directory.GetFiles(uploads))
        ' Any No_At_ copies made before the address check are removed from the program folder.
        For Each copy As String In Directory.GetFiles(programFolder, "No_At_*")
            File.Delete(copy)
        Next
    End Sub

End Class
