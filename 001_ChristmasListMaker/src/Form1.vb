''' <summary>
''' Edits a ten-item wish list kept in text boxes on this form: a name, a picture path and notes for
''' each item, plus txtName for the list itself. It saves the list as a section-and-key file and
''' passes it to the P1Preview form for preview or printing. Files are read one key at a time
''' through INIFile.INIFile.GetValue, either at start-up when /f is given or from the Open dialog.
''' They are written by copying the save.clst template and filling it with SetValue. Preview and
''' print copy every field onto P1Preview, show it, and leave the actual call to a timer tick. The
''' colour choice lives in My.Settings.Colour.
''' </summary>
Public Class Form1
    Public progpath As String

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The working directory is moved to the program folder, and progpath keeps that folder for
        ' the "save.clst" template used by btnSave_Click, since a file dialog may move the working
        ' directory later.
        My.Computer.FileSystem.CurrentDirectory = My.Application.Info.DirectoryPath
        progpath = My.Computer.FileSystem.CurrentDirectory

        ' Left as Nothing unless /f is on the command line. Visual Basic treats Nothing as equal
        ' to an empty string in this comparison, so the load block below is skipped when no file
        ' is passed.
        Dim file As String

        ' Contains only checks that /f appears somewhere among the arguments. The path is always
        ' taken from the second argument. For the arguments /f Gifts.clst, the list is "/f",
        ' "Gifts.clst" and file becomes "Gifts.clst".
        If My.Application.CommandLineArgs.Contains("/f") Then
            file = My.Application.CommandLineArgs(1)
        End If

        If file <> "" Then
            ' The path is parked in Opendlg.FileName so these reads use the same source as
            ' btnOpen_Click. txtName comes from the Settings section, and each item N comes from
            ' section "Item N", keys Picture, Name and Notes. That is the same layout
            ' btnSave_Click writes.
            Opendlg.FileName = file
            txtName.Text = INIFile.INIFile.GetValue("Settings", "Name", Opendlg.FileName)
            P1txtPicture1.Text = INIFile.INIFile.GetValue("Item 1", "Picture", Opendlg.FileName)
            P1txtItem1.Text = INIFile.INIFile.GetValue("Item 1", "Name", Opendlg.FileName)
            P1txtNotes1.Text = INIFile.INIFile.GetValue("Item 1", "Notes", Opendlg.FileName)

            ' Items 2 to 10 repeat the item 1 pattern: section "Item N" feeds the PN boxes, where
            ' the P number selects the item and the trailing 1 is fixed.
            P2txtPicture1.Text = INIFile.INIFile.GetValue("Item 2", "Picture", Opendlg.FileName)
            P2txtItem1.Text = INIFile.INIFile.GetValue("Item 2", "Name", Opendlg.FileName)
            P2txtNotes1.Text = INIFile.INIFile.GetValue("Item 2", "Notes", Opendlg.FileName)

            P3txtPicture1.Text = INIFile.INIFile.GetValue("Item 3", "Picture", Opendlg.FileName)
            P3txtItem1.Text = INIFile.INIFile.GetValue("Item 3", "Name", Opendlg.FileName)
            P3txtNotes1.Text = INIFile.INIFile.GetValue("Item 3", "Notes", Opendlg.FileName)

            P4txtPicture1.Text = INIFile.INIFile.GetValue("Item 4", "Picture", Opendlg.FileName)
            P4txtItem1.Text = INIFile.INIFile.GetValue("Item 4", "Name", Opendlg.FileName)
            P4txtNotes1.Text = INIFile.INIFile.GetValue("Item 4", "Notes", Opendlg.FileName)

            P5txtPicture1.Text = INIFile.INIFile.GetValue("Item 5", "Picture", Opendlg.FileName)
            P5txtItem1.Text = INIFile.INIFile.GetValue("Item 5", "Name", Opendlg.FileName)
            P5txtNotes1.Text = INIFile.INIFile.GetValue("Item 5", "Notes", Opendlg.FileName)

            P6txtPicture1.Text = INIFile.INIFile.GetValue("Item 6", "Picture", Opendlg.FileName)
            P6txtItem1.Text = INIFile.INIFile.GetValue("Item 6", "Name", Opendlg.FileName)
            P6txtNotes1.Text = INIFile.INIFile.GetValue("Item 6", "Notes", Opendlg.FileName)

            P7txtPicture1.Text = INIFile.INIFile.GetValue("Item 7", "Picture", Opendlg.FileName)
            P7txtItem1.Text = INIFile.INIFile.GetValue("Item 7", "Name", Opendlg.FileName)
            P7txtNotes1.Text = INIFile.INIFile.GetValue("Item 7", "Notes", Opendlg.FileName)

            P8txtPicture1.Text = INIFile.INIFile.GetValue("Item 8", "Picture", Opendlg.FileName)
            P8txtItem1.Text = INIFile.INIFile.GetValue("Item 8", "Name", Opendlg.FileName)
            P8txtNotes1.Text = INIFile.INIFile.GetValue("Item 8", "Notes", Opendlg.FileName)

            P9txtPicture1.Text = INIFile.INIFile.GetValue("Item 9", "Picture", Opendlg.FileName)
            P9txtItem1.Text = INIFile.INIFile.GetValue("Item 9", "Name", Opendlg.FileName)
            P9txtNotes1.Text = INIFile.INIFile.GetValue("Item 9", "Notes", Opendlg.FileName)

            ' Item 10 is the last section read. The code reads ten item sections and nothing
            ' beyond them, matching the ten rows of boxes.
            P10txtPicture1.Text = INIFile.INIFile.GetValue("Item 10", "Picture", Opendlg.FileName)
            P10txtItem1.Text = INIFile.INIFile.GetValue("Item 10", "Name", Opendlg.FileName)
            P10txtNotes1.Text = INIFile.INIFile.GetValue("Item 10", "Notes", Opendlg.FileName)
            ' Clearing FileName after the reads means a later Open dialog that is cancelled leaves
            ' it empty. btnOpen_Click takes that as nothing chosen, instead of reloading this
            ' file.
            Opendlg.FileName = ""
        End If

        ' Applies the stored colour to this form, Page1 and P1Preview.Label1. Each If tests one
        ' exact name, so a setting that matches none, including an empty one, leaves the designer
        ' colours in place. The colours used are not always the named colour: Green gives a
        ' LimeGreen back and a ForestGreen label, White gives a Gray label, Orange uses DarkOrange
        ' and Blue uses SkyBlue. Touching P1Preview here creates its default instance before it is
        ' ever shown.
        If My.Settings.Colour = "Green" Then
            cboColours.Text = "Green"
            Me.BackColor = System.Drawing.Color.LimeGreen
            Me.Page1.BackColor = System.Drawing.Color.LimeGreen
            P1Preview.Label1.ForeColor = System.Drawing.Color.ForestGreen
        End If

        If My.Settings.Colour = "White" Then
            cboColours.Text = "White"
            Me.BackColor = System.Drawing.Color.White
            Me.Page1.BackColor = System.Drawing.Color.White
            P1Preview.Label1.ForeColor = System.Drawing.Color.Gray
        End If

        If My.Settings.Colour = "Turquoise" Then
            cboColours.Text = "Turquoise"
            Me.BackColor = System.Drawing.Color.Turquoise
            Me.Page1.BackColor = System.Drawing.Color.Turquoise
            P1Preview.Label1.ForeColor = System.Drawing.Color.Turquoise
        End If

        If My.Settings.Colour = "Orange" Then
            cboColours.Text = "Orange"
            Me.BackColor = System.Drawing.Color.DarkOrange
            Me.Page1.BackColor = System.Drawing.Color.DarkOrange
            P1Preview.Label1.ForeColor = System.Drawing.Color.DarkOrange
        End If

        If My.Settings.Colour = "Yellow" Then
            cboColours.Text = "Yellow"
            Me.BackColor = System.Drawing.Color.Yellow
            Me.Page1.BackColor = System.Drawing.Color.Yellow
            P1Preview.Label1.ForeColor = System.Drawing.Color.Yellow
        End If

        If My.Settings.Colour = "Red" Then
            cboColours.Text = "Red"
            Me.BackColor = System.Drawing.Color.Red
            Me.Page1.BackColor = System.Drawing.Color.Red
            P1Preview.Label1.ForeColor = System.Drawing.Color.Red
        End If

        If My.Settings.Colour = "Pink" Then
            cboColours.Text = "Pink"
            Me.BackColor = System.Drawing.Color.Pink
            Me.Page1.BackColor = System.Drawing.Color.Pink
            P1Preview.Label1.ForeColor = System.Drawing.Color.Pink
        End If

        If My.Settings.Colour = "Blue" Then
            cboColours.Text = "Blue"
            Me.BackColor = System.Drawing.Color.SkyBlue
            Me.Page1.BackColor = System.Drawing.Color.SkyBlue
            P1Preview.Label1.ForeColor = System.Drawing.Color.SkyBlue
        End If
        ' Each block sets the same three properties as the matching block in
        ' cboColours_SelectedIndexChanged, so adding a colour means adding it in both places with
        ' the same name string.
        If My.Settings.Colour = "Purple" Then
            cboColours.Text = "Purple"
            Me.BackColor = System.Drawing.Color.Purple
            Me.Page1.BackColor = System.Drawing.Color.Purple
            P1Preview.Label1.ForeColor = System.Drawing.Color.Purple
        End If
    End Sub

    ''' <summary>
    ''' Fills P1Preview from this form's boxes one-to-one: item N goes to P1NameN, P1NotesN and
    ''' P1PictureN, and txtName is not copied. The picture boxes receive the stored path as
    ''' ImageLocation, so each image is read from that path by the PictureBox itself. This form
    ''' never holds the image.
    ''' </summary>
    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click

        ' Each preview or print closes P1Preview, so the chosen colour is given to the new one.
        cboColours_SelectedIndexChanged(sender, e)
        ' P1Name1, P1Notes1 and P1Picture1 are controls on P1Preview. The source boxes on the
        ' right-hand side belong to this form.
        P1Preview.P1Name1.Text = P1txtItem1.Text
        P1Preview.P1Notes1.Text = P1txtNotes1.Text
        P1Preview.P1Picture1.ImageLocation = P1txtPicture1.Text

        P1Preview.P1Name2.Text = P2txtItem1.Text
        P1Preview.P1Notes2.Text = P2txtNotes1.Text
        P1Preview.P1Picture2.ImageLocation = P2txtPicture1.Text

        P1Preview.P1Name3.Text = P3txtItem1.Text
        P1Preview.P1Notes3.Text = P3txtNotes1.Text
        P1Preview.P1Picture3.ImageLocation = P3txtPicture1.Text

        P1Preview.P1Name4.Text = P4txtItem1.Text
        P1Preview.P1Notes4.Text = P4txtNotes1.Text
        P1Preview.P1Picture4.ImageLocation = P4txtPicture1.Text

        P1Preview.P1Name5.Text = P5txtItem1.Text
        P1Preview.P1Notes5.Text = P5txtNotes1.Text
        P1Preview.P1Picture5.ImageLocation = P5txtPicture1.Text

        P1Preview.P1Name6.Text = P6txtItem1.Text
        P1Preview.P1Notes6.Text = P6txtNotes1.Text
        P1Preview.P1Picture6.ImageLocation = P6txtPicture1.Text

        P1Preview.P1Name7.Text = P7txtItem1.Text
        P1Preview.P1Notes7.Text = P7txtNotes1.Text
        P1Preview.P1Picture7.ImageLocation = P7txtPicture1.Text

        P1Preview.P1Name8.Text = P8txtItem1.Text
        P1Preview.P1Notes8.Text = P8txtNotes1.Text
        P1Preview.P1Picture8.ImageLocation = P8txtPicture1.Text

        P1Preview.P1Name9.Text = P9txtItem1.Text
        P1Preview.P1Notes9.Text = P9txtNotes1.Text
        P1Preview.P1Picture9.ImageLocation = P9txtPicture1.Text

        P1Preview.P1Name10.Text = P10txtItem1.Text
        P1Preview.P1Notes10.Text = P10txtNotes1.Text
        P1Preview.P1Picture10.ImageLocation = P10txtPicture1.Text

        ' Here the caption is set before Show, while btnPrint_Click sets it after Show. Either way
        ' the window carries a status caption while it waits for the timer.
        P1Preview.Text = "Preview loading. . ."

        ' Show returns at once. The Print.Preview call is left to Timer1_Tick, so the newly shown
        ' window gets time on the message loop to display and load its pictures before it is used.
        P1Preview.Show()
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Runs once per preview click. The timer is turned off before anything else, so a tick that
    ''' arrives while Print.Preview is still running, for example during a modal loop, cannot start
    ''' a second preview.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        P1Preview.Print.Preview()
        ' A print still waiting on Timer2 works on this window, so it is left for that tick to close.
        If Not Timer2.Enabled Then P1Preview.Close()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Turned off before the print call, for the same reason as in Timer1_Tick, so each print
        ' click prints once.
        Timer2.Enabled = False
        P1Preview.Print.Print()
        ' Whichever tick runs last closes the window. If a preview and a print were both started,
        ' the first tick sees the other timer still enabled and leaves P1Preview open, and the
        ' second tick closes it.
        If Not Timer1.Enabled Then P1Preview.Close()
    End Sub

    ''' <summary>
    ''' Writes all 31 values to the chosen path. Every save rebuilds the file from the template, so
    ''' nothing from an earlier file at that path survives except what the template itself holds.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The dialog opens in Documents each time and its result is not checked. The FileName test
        ' below alone decides whether anything is written.
        Savedlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Savedlg.ShowDialog()
        ' Acts only on a name ending in "t", such as "Gifts.clst". A dialog left with an empty
        ' FileName fails this test and nothing is written.
        If Savedlg.FileName.EndsWith("t") Then
            If My.Computer.FileSystem.FileExists(Savedlg.FileName) = False Then
                ' Each save starts from a copy of the "save.clst" template in the program folder,
                ' progpath, and then fills in the keys.
                My.Computer.FileSystem.CopyFile(IO.Path.Combine(progpath, "save.clst"), Savedlg.FileName)
                ' Each SetValue call names its target path, so every value lands in the template
                ' copy. It goes under the same section and key that Form1_Load and btnOpen_Click
                ' read back.
                INIFile.INIFile.SetValue("Settings", "Name", txtName.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 1", "Picture", P1txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 1", "Name", P1txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 1", "Notes", P1txtNotes1.Text, Savedlg.FileName)

                INIFile.INIFile.SetValue("Item 2", "Picture", P2txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 2", "Name", P2txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 2", "Notes", P2txtNotes1.Text, Savedlg.FileName)

                INIFile.INIFile.SetValue("Item 3", "Picture", P3txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 3", "Name", P3txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 3", "Notes", P3txtNotes1.Text, Savedlg.FileName)

                INIFile.INIFile.SetValue("Item 4", "Picture", P4txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 4", "Name", P4txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 4", "Notes", P4txtNotes1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Settings", "Name", txtName.Text, Savedlg.FileName)

                INIFile.INIFile.SetValue("Item 5", "Picture", P5txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 5", "Name", P5txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 5", "Notes", P5txtNotes1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Settings", "Name", txtName.Text, Savedlg.FileName)

                INIFile.INIFile.SetValue("Item 6", "Picture", P6txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 6", "Name", P6txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 6", "Notes", P6txtNotes1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Settings", "Name", txtName.Text, Savedlg.FileName)

                INIFile.INIFile.SetValue("Item 7", "Picture", P7txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 7", "Name", P7txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 7", "Notes", P7txtNotes1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Settings", "Name", txtName.Text, Savedlg.FileName)

                INIFile.INIFile.SetValue("Item 8", "Picture", P8txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 8", "Name", P8txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 8", "Notes", P8txtNotes1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Settings", "Name", txtName.Text, Savedlg.FileName)

                INIFile.INIFile.SetValue("Item 9", "Picture", P9txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 9", "Name", P9txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 9", "Notes", P9txtNotes1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Settings", "Name", txtName.Text, Savedlg.FileName)

                INIFile.INIFile.SetValue("Item 10", "Picture", P10txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 10", "Name", P10txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 10", "Notes", P10txtNotes1.Text, Savedlg.FileName)
            Else
                ' My.Computer.FileSystem.CopyFile does not overwrite by default and throws when
                ' the destination exists. The existing list is therefore deleted first and
                ' recreated from the template, and its old contents are not merged in.
                My.Computer.FileSystem.DeleteFile(Savedlg.FileName)
                My.Computer.FileSystem.CopyFile(IO.Path.Combine(progpath, "save.clst"), Savedlg.FileName)
                ' From here the writes match the new-file branch key for key. A change to the file
                ' layout has to be made in both branches and in both loaders.
                INIFile.INIFile.SetValue("Settings", "Name", txtName.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 1", "Picture", P1txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 1", "Name", P1txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 1", "Notes", P1txtNotes1.Text, Savedlg.FileName)

                INIFile.INIFile.SetValue("Item 2", "Picture", P2txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 2", "Name", P2txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 2", "Notes", P2txtNotes1.Text, Savedlg.FileName)

                INIFile.INIFile.SetValue("Item 3", "Picture", P3txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 3", "Name", P3txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 3", "Notes", P3txtNotes1.Text, Savedlg.FileName)

                INIFile.INIFile.SetValue("Item 4", "Picture", P4txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 4", "Name", P4txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 4", "Notes", P4txtNotes1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Settings", "Name", txtName.Text, Savedlg.FileName)

                INIFile.INIFile.SetValue("Item 5", "Picture", P5txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 5", "Name", P5txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 5", "Notes", P5txtNotes1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Settings", "Name", txtName.Text, Savedlg.FileName)

                INIFile.INIFile.SetValue("Item 6", "Picture", P6txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 6", "Name", P6txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 6", "Notes", P6txtNotes1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Settings", "Name", txtName.Text, Savedlg.FileName)

                INIFile.INIFile.SetValue("Item 7", "Picture", P7txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 7", "Name", P7txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 7", "Notes", P7txtNotes1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Settings", "Name", txtName.Text, Savedlg.FileName)

                INIFile.INIFile.SetValue("Item 8", "Picture", P8txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 8", "Name", P8txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 8", "Notes", P8txtNotes1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Settings", "Name", txtName.Text, Savedlg.FileName)

                INIFile.INIFile.SetValue("Item 9", "Picture", P9txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 9", "Name", P9txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 9", "Notes", P9txtNotes1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Settings", "Name", txtName.Text, Savedlg.FileName)

                INIFile.INIFile.SetValue("Item 10", "Picture", P10txtPicture1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 10", "Name", P10txtItem1.Text, Savedlg.FileName)
                INIFile.INIFile.SetValue("Item 10", "Notes", P10txtNotes1.Text, Savedlg.FileName)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Loads a saved list into the boxes, replacing every field. It does not change the colour or
    ''' any preview already built.
    ''' </summary>
    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        Opendlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' The dialog result is ignored. An empty FileName stands for no choice, which works
        ' because FileName is cleared after each load.
        Opendlg.ShowDialog()

        If Opendlg.FileName <> "" Then
            ' Same read order and sections as the /f path in Form1_Load. Every box is assigned, so
            ' a key absent from the file replaces that box with whatever GetValue returns for it.
            txtName.Text = INIFile.INIFile.GetValue("Settings", "Name", Opendlg.FileName)
            P1txtPicture1.Text = INIFile.INIFile.GetValue("Item 1", "Picture", Opendlg.FileName)
            P1txtItem1.Text = INIFile.INIFile.GetValue("Item 1", "Name", Opendlg.FileName)
            P1txtNotes1.Text = INIFile.INIFile.GetValue("Item 1", "Notes", Opendlg.FileName)

            P2txtPicture1.Text = INIFile.INIFile.GetValue("Item 2", "Picture", Opendlg.FileName)
            P2txtItem1.Text = INIFile.INIFile.GetValue("Item 2", "Name", Opendlg.FileName)
            P2txtNotes1.Text = INIFile.INIFile.GetValue("Item 2", "Notes", Opendlg.FileName)

            P3txtPicture1.Text = INIFile.INIFile.GetValue("Item 3", "Picture", Opendlg.FileName)
            P3txtItem1.Text = INIFile.INIFile.GetValue("Item 3", "Name", Opendlg.FileName)
            P3txtNotes1.Text = INIFile.INIFile.GetValue("Item 3", "Notes", Opendlg.FileName)

            P4txtPicture1.Text = INIFile.INIFile.GetValue("Item 4", "Picture", Opendlg.FileName)
            P4txtItem1.Text = INIFile.INIFile.GetValue("Item 4", "Name", Opendlg.FileName)
            P4txtNotes1.Text = INIFile.INIFile.GetValue("Item 4", "Notes", Opendlg.FileName)

            P5txtPicture1.Text = INIFile.INIFile.GetValue("Item 5", "Picture", Opendlg.FileName)
            P5txtItem1.Text = INIFile.INIFile.GetValue("Item 5", "Name", Opendlg.FileName)
            P5txtNotes1.Text = INIFile.INIFile.GetValue("Item 5", "Notes", Opendlg.FileName)

            P6txtPicture1.Text = INIFile.INIFile.GetValue("Item 6", "Picture", Opendlg.FileName)
            P6txtItem1.Text = INIFile.INIFile.GetValue("Item 6", "Name", Opendlg.FileName)
            P6txtNotes1.Text = INIFile.INIFile.GetValue("Item 6", "Notes", Opendlg.FileName)

            P7txtPicture1.Text = INIFile.INIFile.GetValue("Item 7", "Picture", Opendlg.FileName)
            P7txtItem1.Text = INIFile.INIFile.GetValue("Item 7", "Name", Opendlg.FileName)
            P7txtNotes1.Text = INIFile.INIFile.GetValue("Item 7", "Notes", Opendlg.FileName)

            P8txtPicture1.Text = INIFile.INIFile.GetValue("Item 8", "Picture", Opendlg.FileName)
            P8txtItem1.Text = INIFile.INIFile.GetValue("Item 8", "Name", Opendlg.FileName)
            P8txtNotes1.Text = INIFile.INIFile.GetValue("Item 8", "Notes", Opendlg.FileName)

            P9txtPicture1.Text = INIFile.INIFile.GetValue("Item 9", "Picture", Opendlg.FileName)
            P9txtItem1.Text = INIFile.INIFile.GetValue("Item 9", "Name", Opendlg.FileName)
            P9txtNotes1.Text = INIFile.INIFile.GetValue("Item 9", "Notes", Opendlg.FileName)

            P10txtPicture1.Text = INIFile.INIFile.GetValue("Item 10", "Picture", Opendlg.FileName)
            P10txtItem1.Text = INIFile.INIFile.GetValue("Item 10", "Name", Opendlg.FileName)
            P10txtNotes1.Text = INIFile.INIFile.GetValue("Item 10", "Notes", Opendlg.FileName)
            ' Cleared again so that the next cancelled Open dialog leaves FileName empty and loads
            ' nothing.
            Opendlg.FileName = ""
        End If

    End Sub

    ''' <summary>
    ''' Builds P1Preview exactly as btnPreview_Click does but ends in a print through Timer2. The
    ''' colour handler is called first so the fresh P1Preview instance gets the current label
    ''' colour.
    ''' </summary>
    Private Sub btnPrint_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        cboColours_SelectedIndexChanged(sender, e)

        ' Same mapping as the preview path: item N goes to P1NameN, P1NotesN and P1PictureN.
        P1Preview.P1Name1.Text = P1txtItem1.Text
        P1Preview.P1Notes1.Text = P1txtNotes1.Text
        P1Preview.P1Picture1.ImageLocation = P1txtPicture1.Text

        P1Preview.P1Name2.Text = P2txtItem1.Text
        P1Preview.P1Notes2.Text = P2txtNotes1.Text
        P1Preview.P1Picture2.ImageLocation = P2txtPicture1.Text

        P1Preview.P1Name3.Text = P3txtItem1.Text
        P1Preview.P1Notes3.Text = P3txtNotes1.Text
        P1Preview.P1Picture3.ImageLocation = P3txtPicture1.Text

        P1Preview.P1Name4.Text = P4txtItem1.Text
        P1Preview.P1Notes4.Text = P4txtNotes1.Text
        P1Preview.P1Picture4.ImageLocation = P4txtPicture1.Text

        P1Preview.P1Name5.Text = P5txtItem1.Text
        P1Preview.P1Notes5.Text = P5txtNotes1.Text
        P1Preview.P1Picture5.ImageLocation = P5txtPicture1.Text

        P1Preview.P1Name6.Text = P6txtItem1.Text
        P1Preview.P1Notes6.Text = P6txtNotes1.Text
        P1Preview.P1Picture6.ImageLocation = P6txtPicture1.Text

        P1Preview.P1Name7.Text = P7txtItem1.Text
        P1Preview.P1Notes7.Text = P7txtNotes1.Text
        P1Preview.P1Picture7.ImageLocation = P7txtPicture1.Text

        P1Preview.P1Name8.Text = P8txtItem1.Text
        P1Preview.P1Notes8.Text = P8txtNotes1.Text
        P1Preview.P1Picture8.ImageLocation = P8txtPicture1.Text

        P1Preview.P1Name9.Text = P9txtItem1.Text
        P1Preview.P1Notes9.Text = P9txtNotes1.Text
        P1Preview.P1Picture9.ImageLocation = P9txtPicture1.Text

        P1Preview.P1Name10.Text = P10txtItem1.Text
        P1Preview.P1Notes10.Text = P10txtNotes1.Text
        P1Preview.P1Picture10.ImageLocation = P10txtPicture1.Text


        ' Unlike the preview path, the caption is changed after Show, while the window is already
        ' visible.
        P1Preview.Show()
        P1Preview.Text = "Printing. . ."
        ' The print itself happens in Timer2_Tick, after this handler returns and the window has
        ' had a chance to paint.
        Timer2.Enabled = True
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("http://www.holidaywishes.example")
    End Sub


    ''' <summary>
    ''' Maps the combo text to colours and stores the name in My.Settings.Colour for Form1_Load to
    ''' read. It is also called directly by btnPreview_Click and btnPrint_Click with their own
    ''' sender and e, which it never reads. That recolours whichever P1Preview instance they are
    ''' about to fill.
    ''' </summary>
    Private Sub cboColours_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboColours.SelectedIndexChanged
        If Me.cboColours.Text = "Green" Then
            ' The setting is written inside each match, so text that matches no name leaves both
            ' the colours and the stored choice unchanged.
            My.Settings.Colour = "Green"
            Me.BackColor = System.Drawing.Color.LimeGreen
            Me.Page1.BackColor = System.Drawing.Color.LimeGreen
            ' P1Preview.Label1 gets a darker or greyer shade only for Green and White. For the
            ' other seven names it takes the same colour as the backdrop.
            P1Preview.Label1.ForeColor = System.Drawing.Color.ForestGreen

        End If
        If Me.cboColours.Text = "White" Then
            My.Settings.Colour = "White"
            Me.BackColor = System.Drawing.Color.White
            Me.Page1.BackColor = System.Drawing.Color.White
            P1Preview.Label1.ForeColor = System.Drawing.Color.Gray

        End If
        If Me.cboColours.Text = "Turquoise" Then
            My.Settings.Colour = "Turquoise"
            Me.BackColor = System.Drawing.Color.Turquoise
            Me.Page1.BackColor = System.Drawing.Color.Turquoise
            P1Preview.Label1.ForeColor = System.Drawing.Color.Turquoise

        End If
        If Me.cboColours.Text = "Orange" Then
            My.Settings.Colour = "Orange"
            Me.BackColor = System.Drawing.Color.DarkOrange
            Me.Page1.BackColor = System.Drawing.Color.DarkOrange
            P1Preview.Label1.ForeColor = System.Drawing.Color.DarkOrange

        End If
        If Me.cboColours.Text = "Yellow" Then
            My.Settings.Colour = "Yellow"
            Me.BackColor = System.Drawing.Color.Yellow
            Me.Page1.BackColor = System.Drawing.Color.Yellow
            P1Preview.Label1.ForeColor = System.Drawing.Color.Yellow

        End If
        If Me.cboColours.Text = "Red" Then
            My.Settings.Colour = "Red"
            Me.BackColor = System.Drawing.Color.Red
            Me.Page1.BackColor = System.Drawing.Color.Red
            P1Preview.Label1.ForeColor = System.Drawing.Color.Red

        End If
        ' Purple is tested before Blue and Pink here but after them in Form1_Load. The names are
        ' exclusive, so the order has no effect on the result.
        If Me.cboColours.Text = "Purple" Then
            My.Settings.Colour = "Purple"
            Me.BackColor = System.Drawing.Color.Purple
            Me.Page1.BackColor = System.Drawing.Color.Purple
            P1Preview.Label1.ForeColor = System.Drawing.Color.Purple

        End If
        If Me.cboColours.Text = "Blue" Then
            My.Settings.Colour = "Blue"
            Me.BackColor = System.Drawing.Color.SkyBlue
            Me.Page1.BackColor = System.Drawing.Color.SkyBlue
            P1Preview.Label1.ForeColor = System.Drawing.Color.SkyBlue

        End If
        If Me.cboColours.Text = "Pink" Then
            My.Settings.Colour = "Pink"
            Me.BackColor = System.Drawing.Color.Pink
            Me.Page1.BackColor = System.Drawing.Color.Pink
            P1Preview.Label1.ForeColor = System.Drawing.Color.Pink

        End If

    End Sub

    ''' <summary>
    ''' Shows the default frmAbout instance without blocking, so this form stays usable while it is
    ''' open.
    ''' </summary>
    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        frmAbout.Show()
    End Sub

    ''' <summary>
    ''' Empties txtName and all 30 item boxes. The colour, My.Settings and the dialogs' file names
    ''' are left as they are. The effect is the same as btnNew_Click.
    ''' </summary>
    Private Sub btnReset_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        txtName.Text = ""
        P1txtItem1.Text = ""
        P1txtPicture1.Text = ""
        P1txtNotes1.Text = ""

        P2txtItem1.Text = ""
        P2txtPicture1.Text = ""
        P2txtNotes1.Text = ""

        P3txtItem1.Text = ""
        P3txtPicture1.Text = ""
        P3txtNotes1.Text = ""

        P4txtItem1.Text = ""
        P4txtPicture1.Text = ""
        P4txtNotes1.Text = ""

        P5txtItem1.Text = ""
        P5txtPicture1.Text = ""
        P5txtNotes1.Text = ""

        P6txtItem1.Text = ""
        P6txtPicture1.Text = ""
        P6txtNotes1.Text = ""

        P7txtItem1.Text = ""
        P7txtPicture1.Text = ""
        P7txtNotes1.Text = ""

        P8txtItem1.Text = ""
        P8txtPicture1.Text = ""
        P8txtNotes1.Text = ""

        P9txtItem1.Text = ""
        P9txtPicture1.Text = ""
        P9txtNotes1.Text = ""

        P10txtItem1.Text = ""
        P10txtPicture1.Text = ""
        P10txtNotes1.Text = ""

    End Sub

    ''' <summary>
    ''' Uploader1 is shown modally, so this form waits until it closes. No list data is passed to it
    ''' by this handler.
    ''' </summary>
    Private Sub btnEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmail.Click
        Uploader1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same clearing as btnReset_Click. Both lists of boxes have to be kept in step when an item
    ''' field is added or renamed.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        txtName.Text = ""
        P1txtItem1.Text = ""
        P1txtPicture1.Text = ""
        P1txtNotes1.Text = ""

        P2txtItem1.Text = ""
        P2txtPicture1.Text = ""
        P2txtNotes1.Text = ""

        P3txtItem1.Text = ""
        P3txtPicture1.Text = ""
        P3txtNotes1.Text = ""

        P4txtItem1.Text = ""
        P4txtPicture1.Text = ""
        P4txtNotes1.Text = ""

        P5txtItem1.Text = ""
        P5txtPicture1.Text = ""
        P5txtNotes1.Text = ""

        P6txtItem1.Text = ""
        P6txtPicture1.Text = ""
        P6txtNotes1.Text = ""

        P7txtItem1.Text = ""
        P7txtPicture1.Text = ""
        P7txtNotes1.Text = ""

        P8txtItem1.Text = ""
        P8txtPicture1.Text = ""
        P8txtNotes1.Text = ""

        P9txtItem1.Text = ""
        P9txtPicture1.Text = ""
        P9txtNotes1.Text = ""

        P10txtItem1.Text = ""
        P10txtPicture1.Text = ""
        P10txtNotes1.Text = ""
    End Sub

    ''' <summary>
    ''' Each Browse handler opens Picdlg in My Pictures and copies the chosen path into one item's
    ''' picture box. Button and item numbers do not always match: 1 to 1, 2 to 6, 3 to 2, 4 to 7, 5
    ''' to 3, 6 to 8, 7 to 4, 8 to 9, 9 to 5, 10 to 10.
    ''' </summary>
    Private Sub btnBrowse1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse1.Click
        Picdlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
        Picdlg.ShowDialog()
        ' Only a non-empty path replaces the box. The full file path is stored as text and later
        ' used directly as ImageLocation in the preview and saved as the item's Picture key.
        If Picdlg.FileName <> "" Then
            P1txtPicture1.Text = Picdlg.FileName
        End If
    End Sub

    ''' <summary>
    ''' Fills item 10's picture path, the same item as the button number.
    ''' </summary>
    Private Sub btnBrowse10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse10.Click
        Picdlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
        Picdlg.ShowDialog()
        If Picdlg.FileName <> "" Then
            P10txtPicture1.Text = Picdlg.FileName
        End If
    End Sub

    ''' <summary>
    ''' Fills item 6's picture path.
    ''' </summary>
    Private Sub btnBrowse2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse2.Click
        Picdlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
        Picdlg.ShowDialog()
        If Picdlg.FileName <> "" Then
            P6txtPicture1.Text = Picdlg.FileName
        End If
    End Sub

    ''' <summary>
    ''' Fills item 2's picture path.
    ''' </summary>
    Private Sub btnBrowse3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse3.Click
        Picdlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
        Picdlg.ShowDialog()
        If Picdlg.FileName <> "" Then
            P2txtPicture1.Text = Picdlg.FileName
        End If
    End Sub

    ''' <summary>
    ''' Fills item 7's picture path.
    ''' </summary>
    Private Sub btnBrowse4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse4.Click
        Picdlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
        Picdlg.ShowDialog()
        If Picdlg.FileName <> "" Then
            P7txtPicture1.Text = Picdlg.FileName
        End If
    End Sub

    ''' <summary>
    ''' Fills item 3's picture path.
    ''' </summary>
    Private Sub btnBrowse5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse5.Click
        Picdlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
        Picdlg.ShowDialog()
        If Picdlg.FileName <> "" Then
            P3txtPicture1.Text = Picdlg.FileName
        End If
    End Sub

    ''' <summary>
    ''' Fills item 8's picture path.
    ''' </summary>
    Private Sub btnBrowse6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse6.Click
        Picdlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
        Picdlg.ShowDialog()
        If Picdlg.FileName <> "" Then
            P8txtPicture1.Text = Picdlg.FileName
        End If
    End Sub

    ''' <summary>
    ''' Fills item 4's picture path.
    ''' </summary>
    Private Sub btnBrowse7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse7.Click
        Picdlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
        Picdlg.ShowDialog()
        If Picdlg.FileName <> "" Then
            P4txtPicture1.Text = Picdlg.FileName
        End If
    End Sub

    ''' <summary>
    ''' Fills item 9's picture path.
    ''' </summary>
    Private Sub btnBrowse8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse8.Click
        Picdlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
        Picdlg.ShowDialog()
        If Picdlg.FileName <> "" Then
            P9txtPicture1.Text = Picdlg.FileName
        End If
    End Sub

    ''' <summary>
    ''' Fills item 5's picture path. Picdlg is shared by all ten Browse handlers, so its
    ''' InitialDirectory is set again on every click.
    ''' </summary>
    Private Sub btnBrowse9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse9.Click
        Picdlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
        Picdlg.ShowDialog()
        If Picdlg.FileName <> "" Then
            P5txtPicture1.Text = Picdlg.FileName
        End If
    End Sub
End Class
