' Packages the wish list held on Form1 for sending. When the form loads, it copies save.clst and
' each chosen picture into progpath under a fresh, time-stamped name, then writes the list's name,
' items, notes and picture names into that copy as INI values. The Upload button sends the copy
' and the pictures one at a time through the FileUploader web service, which receives only bare
' file names, so the picture names written into the list match the uploaded files. Only when no
' upload sets uploadFailed are the copies deleted and a mailto link with the viewer address
' opened. Load must run before Upload, because it sets every name that Upload reads.
Imports System.IO
Public Class Uploader1
    ''' <summary>
    ''' Full path of the list copy in progpath. It is set in Uploader1_Load and deleted after a
    ''' successful upload.
    ''' </summary>
    Dim upload As String
    ''' <summary>
    ''' upload without its folder. This is the name the server keeps and the name the mailed link
    ''' points to.
    ''' </summary>
    Dim upload2 As String
    Dim mailto As String
    ''' <summary>
    ''' pic1 to pic10 hold the copied pictures' file names without a folder. They are set only for
    ''' items whose picture box has text, and the others stay Nothing.
    ''' </summary>
    Dim pic1 As String
    Dim pic2 As String
    Dim pic3 As String
    Dim pic4 As String
    Dim pic5 As String
    Dim pic6 As String
    Dim pic7 As String
    Dim pic8 As String
    Dim pic9 As String
    Dim pic10 As String
    ''' <summary>
    ''' Set by UploadFile on any exception, and cleared by btnUpload_Click before each batch.
    ''' </summary>
    Dim uploadFailed As Boolean

    ''' <summary>
    ''' Sends one file's bytes and bare file name to the web service. A missing file or a failed call
    ''' sets uploadFailed, which btnUpload_Click checks before it goes on.
    ''' </summary>
    Public Sub UploadFile(ByVal filename As String)
        Try

            ' Only the name goes to the service, so the server keeps the same name that
            ' Uploader1_Load wrote into the list and into the mail link.
            Dim bareName As String = Path.GetFileName(filename)
            ' Create an array of bytes for the file upload
            Dim Uploader As New Uploader.FileUploader
            Dim info As New System.IO.FileInfo(filename)
            ' The "/" here is floating division, so megabytes is the size in millions of bytes. A
            ' file of 4,800,000 bytes gives 4.8 and is sent, and one of 5,000,000 gives 5.0 and is
            ' skipped without notice.
            Dim megabytes As Double = info.Length / 1000000
            If megabytes < 5 Then
                Dim fs As New FileStream(filename, FileMode.Open, FileAccess.Read)
                Dim br As BinaryReader = New BinaryReader(fs)
                ' The size check above keeps the length far below Int32.MaxValue, so
                ' Convert.ToInt32 cannot overflow here.
                Dim bytes() As Byte = br.ReadBytes(Convert.ToInt32(info.Length))
                ' Closing the BinaryReader also closes its underlying stream fs, after all bytes
                ' are already in memory.
                br.Close()
                ' Call the Web service
                Uploader.UploadFile(bytes, bareName)
                fs.Close()
                fs.Dispose()
            End If
        Catch ex As Exception
            ' Nothing is shown here; the caller reports a failure once, after all files have been
            ' tried.
            uploadFailed = True
        End Try
    End Sub
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OpenFileDialog1.Title = "Open File"
        ' Clearing FileName first means a cancelled dialog leaves it empty, and the test below
        ' turns that into an early exit.
        OpenFileDialog1.FileName = String.Empty
        Try
            ' If setting the folder throws, a message is shown but the dialog still opens.
            OpenFileDialog1.InitialDirectory = "C:\Temp"
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error")
        End Try
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName = String.Empty Then Exit Sub
        txtTo.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpload.Click
        mailto = txtTo.Text
        ' The only address check is for an "@" sign, so "a@" passes and "bob.example" is refused.
        If txtTo.Text.Contains("@") Then
            Label2.Visible = True
            ' Cleared before the batch and not tested between calls, so every file is still tried,
            ' and a failure in any one of them stops the delete and mail steps.
            uploadFailed = False
            UploadFile(upload)
            UploadFile(Form1.progpath & "\" & upload2)
            ' This is the same textbox test as in Uploader1_Load, so each picN used here was set
            ' there. The textboxes are read again rather than stored, so they must not change
            ' between load and click.
            If Form1.P1txtPicture1.Text <> "" Then UploadFile(Form1.progpath & "\" & pic1)
            If Form1.P2txtPicture1.Text <> "" Then UploadFile(Form1.progpath & "\" & pic2)
            If Form1.P3txtPicture1.Text <> "" Then UploadFile(Form1.progpath & "\" & pic3)
            If Form1.P4txtPicture1.Text <> "" Then UploadFile(Form1.progpath & "\" & pic4)
            If Form1.P5txtPicture1.Text <> "" Then UploadFile(Form1.progpath & "\" & pic5)
            If Form1.P6txtPicture1.Text <> "" Then UploadFile(Form1.progpath & "\" & pic6)
            If Form1.P7txtPicture1.Text <> "" Then UploadFile(Form1.progpath & "\" & pic7)
            If Form1.P8txtPicture1.Text <> "" Then UploadFile(Form1.progpath & "\" & pic8)
            If Form1.P9txtPicture1.Text <> "" Then UploadFile(Form1.progpath & "\" & pic9)
            If Form1.P10txtPicture1.Text <> "" Then UploadFile(Form1.progpath & "\" & pic10)

            ' A failed upload keeps the copies and sends no mail, so that E-Mail can be tried again.
            If uploadFailed Then
                Label2.Visible = False
                MsgBox("The list could not be sent, please try again")
                Exit Sub
            End If
            ' Only the copies made in Uploader1_Load are removed, and the user's original pictures
            ' stay where they were.
            My.Computer.FileSystem.DeleteFile(upload)
            ' Pictures follow the same textbox test as their uploads, so only files made in
            ' Uploader1_Load are deleted.
            If Form1.P1txtPicture1.Text <> "" Then My.Computer.FileSystem.DeleteFile(Form1.progpath & "\" & pic1)
            If Form1.P2txtPicture1.Text <> "" Then My.Computer.FileSystem.DeleteFile(Form1.progpath & "\" & pic2)
            If Form1.P3txtPicture1.Text <> "" Then My.Computer.FileSystem.DeleteFile(Form1.progpath & "\" & pic3)
            If Form1.P4txtPicture1.Text <> "" Then My.Computer.FileSystem.DeleteFile(Form1.progpath & "\" & pic4)
            If Form1.P5txtPicture1.Text <> "" Then My.Computer.FileSystem.DeleteFile(Form1.progpath & "\" & pic5)
            If Form1.P6txtPicture1.Text <> "" Then My.Computer.FileSystem.DeleteFile(Form1.progpath & "\" & pic6)
            If Form1.P7txtPicture1.Text <> "" Then My.Computer.FileSystem.DeleteFile(Form1.progpath & "\" & pic7)
            If Form1.P8txtPicture1.Text <> "" Then My.Computer.FileSystem.DeleteFile(Form1.progpath & "\" & pic8)
            If Form1.P9txtPicture1.Text <> "" Then My.Computer.FileSystem.DeleteFile(Form1.progpath & "\" & pic9)
            If Form1.P10txtPicture1.Text <> "" Then My.Computer.FileSystem.DeleteFile(Form1.progpath & "\" & pic10)
            ' upload2 is escaped once for the link and again with the whole body. An "&" in a name
            ' becomes %26 in the link and %2526 in the mailto address, which the mail client turns
            ' back into %26. The address itself goes into mailto exactly as typed.
            WebBrowser1.Navigate("mailto:" & mailto & "?subject=" & Uri.EscapeDataString(Form1.txtName.Text & "'s Christmas wish list") & "&body=" & Uri.EscapeDataString("Hello this is my Christmas wish list to see my christmas wish list goto http://www.christmaslist.example/viewer.aspx?file=" & Uri.EscapeDataString(upload2)))
            Label2.Visible = False
        Else
            MsgBox("Please enter a valid e-mail address")
        End If

    End Sub

    Private Sub Uploader1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Built from the name with spaces turned to underscores, an underscore, the year, another
        ' underscore, then the tick count, the clock's Ticks, the month and the day run together.
        ' "My List" gives My_List_, the year, an underscore, a long run of digits, then .clst. The
        ' Substring below assumes progpath has no trailing backslash.
        upload = Form1.progpath & "\" & Form1.txtName.Text.Replace(" ", "_") & "_" & My.Computer.Clock.LocalTime.Year & "_" & My.Computer.Clock.TickCount & My.Computer.Clock.LocalTime.Ticks & My.Computer.Clock.LocalTime.Month & My.Computer.Clock.LocalTime.Day & ".clst"
        ' The same name without the folder, so that the mailed link names the uploaded file.
        upload2 = upload.Substring(Form1.progpath.Length + 1)
        'get picture file names
        If Form1.P1txtPicture1.Text <> "" Then
            ' This relies on implicit conversion between Integer and String: the index plus one is
            ' stored as text and read back by Substring. "C:\Pics\red bike.jpg" gives 8, then "red
            ' bike.jpg", then "redbike.jpg" with upload2 and the item number in front, so that two
            ' items' pictures of the same name get copies of their own. The split is at the
            ' platform's directory separator ("/" on Mono); with none, -1 + 1 keeps the whole text.
            pic1 = Form1.P1txtPicture1.Text.LastIndexOf(Path.DirectorySeparatorChar) + 1
            pic1 = Form1.P1txtPicture1.Text.Substring(pic1)
            pic1 = pic1.Replace(" ", "")
            pic1 = upload2 & "1_" & pic1
            ' This CopyFile call does not overwrite, so an existing target throws, and the fresh
            ' upload2 prefix is what keeps targets new. With upload2 of My_List_…clst, the first
            ' item's picture becomes My_List_…clst1_redbike.jpg. Exceptions here are not caught in
            ' this handler.
            My.Computer.FileSystem.CopyFile(Form1.P1txtPicture1.Text, Form1.progpath & "\" & pic1)

        End If
        If Form1.P2txtPicture1.Text <> "" Then
            pic2 = Form1.P2txtPicture1.Text.LastIndexOf(Path.DirectorySeparatorChar) + 1
            pic2 = Form1.P2txtPicture1.Text.Substring(pic2)
            pic2 = pic2.Replace(" ", "")
            pic2 = upload2 & "2_" & pic2
            My.Computer.FileSystem.CopyFile(Form1.P2txtPicture1.Text, Form1.progpath & "\" & pic2)
        End If
        If Form1.P3txtPicture1.Text <> "" Then
            pic3 = Form1.P3txtPicture1.Text.LastIndexOf(Path.DirectorySeparatorChar) + 1
            pic3 = Form1.P3txtPicture1.Text.Substring(pic3)
            pic3 = pic3.Replace(" ", "")
            pic3 = upload2 & "3_" & pic3
            My.Computer.FileSystem.CopyFile(Form1.P3txtPicture1.Text, Form1.progpath & "\" & pic3)
        End If
        If Form1.P4txtPicture1.Text <> "" Then
            pic4 = Form1.P4txtPicture1.Text.LastIndexOf(Path.DirectorySeparatorChar) + 1
            pic4 = Form1.P4txtPicture1.Text.Substring(pic4)
            pic4 = pic4.Replace(" ", "")
            pic4 = upload2 & "4_" & pic4
            My.Computer.FileSystem.CopyFile(Form1.P4txtPicture1.Text, Form1.progpath & "\" & pic4)
        End If
        If Form1.P5txtPicture1.Text <> "" Then
            pic5 = Form1.P5txtPicture1.Text.LastIndexOf(Path.DirectorySeparatorChar) + 1
            pic5 = Form1.P5txtPicture1.Text.Substring(pic5)
            pic5 = pic5.Replace(" ", "")
            pic5 = upload2 & "5_" & pic5
            My.Computer.FileSystem.CopyFile(Form1.P5txtPicture1.Text, Form1.progpath & "\" & pic5)
        End If
        If Form1.P6txtPicture1.Text <> "" Then
            pic6 = Form1.P6txtPicture1.Text.LastIndexOf(Path.DirectorySeparatorChar) + 1
            pic6 = Form1.P6txtPicture1.Text.Substring(pic6)
            pic6 = pic6.Replace(" ", "")
            pic6 = upload2 & "6_" & pic6
            My.Computer.FileSystem.CopyFile(Form1.P6txtPicture1.Text, Form1.progpath & "\" & pic6)

        End If
        If Form1.P7txtPicture1.Text <> "" Then
            pic7 = Form1.P7txtPicture1.Text.LastIndexOf(Path.DirectorySeparatorChar) + 1
            pic7 = Form1.P7txtPicture1.Text.Substring(pic7)
            pic7 = pic7.Replace(" ", "")
            pic7 = upload2 & "7_" & pic7
            My.Computer.FileSystem.CopyFile(Form1.P7txtPicture1.Text, Form1.progpath & "\" & pic7)
        End If
        If Form1.P8txtPicture1.Text <> "" Then
            pic8 = Form1.P8txtPicture1.Text.LastIndexOf(Path.DirectorySeparatorChar) + 1
            pic8 = Form1.P8txtPicture1.Text.Substring(pic8)
            pic8 = pic8.Replace(" ", "")
            pic8 = upload2 & "8_" & pic8
            My.Computer.FileSystem.CopyFile(Form1.P8txtPicture1.Text, Form1.progpath & "\" & pic8)
        End If
        If Form1.P9txtPicture1.Text <> "" Then
            pic9 = Form1.P9txtPicture1.Text.LastIndexOf(Path.DirectorySeparatorChar) + 1
            pic9 = Form1.P9txtPicture1.Text.Substring(pic9)
            pic9 = pic9.Replace(" ", "")
            pic9 = upload2 & "9_" & pic9
            My.Computer.FileSystem.CopyFile(Form1.P9txtPicture1.Text, Form1.progpath & "\" & pic9)
        End If
        If Form1.P10txtPicture1.Text <> "" Then
            pic10 = Form1.P10txtPicture1.Text.LastIndexOf(Path.DirectorySeparatorChar) + 1
            pic10 = Form1.P10txtPicture1.Text.Substring(pic10)
            pic10 = pic10.Replace(" ", "")
            ' The underscore after the number keeps item 1 and item 10 apart, since their prefixes
            ' differ at the second character: "1_" against "10".
            pic10 = upload2 & "10_" & pic10
            My.Computer.FileSystem.CopyFile(Form1.P10txtPicture1.Text, Form1.progpath & "\" & pic10)
        End If
        'get file to upload from
        My.Computer.FileSystem.CopyFile(Path.Combine(Form1.progpath, "save.clst"), upload)
        'INIFile.INIFile.SetValue Section, Key, NewValue, FileName 
        INIFile.INIFile.SetValue("Settings", "Name", Form1.txtName.Text, upload)
        ' Each item gets its own section with Picture, Name and Notes keys. Picture holds the
        ' copied name from above, which matches the name the server stores. Items with an empty
        ' picture box pass a picN that is still Nothing.
        INIFile.INIFile.SetValue("Item 1", "Picture", pic1, upload)
        INIFile.INIFile.SetValue("Item 1", "Name", Form1.P1txtItem1.Text, upload)
        INIFile.INIFile.SetValue("Item 1", "Notes", Form1.P1txtNotes1.Text, upload)
        INIFile.INIFile.SetValue("Item 2", "Picture", pic2, upload)
        INIFile.INIFile.SetValue("Item 2", "Name", Form1.P2txtItem1.Text, upload)
        INIFile.INIFile.SetValue("Item 2", "Notes", Form1.P2txtNotes1.Text, upload)
        INIFile.INIFile.SetValue("Item 3", "Picture", pic3, upload)
        INIFile.INIFile.SetValue("Item 3", "Name", Form1.P3txtItem1.Text, upload)
        INIFile.INIFile.SetValue("Item 3", "Notes", Form1.P3txtNotes1.Text, upload)
        INIFile.INIFile.SetValue("Item 4", "Picture", pic4, upload)
        INIFile.INIFile.SetValue("Item 4", "Name", Form1.P4txtItem1.Text, upload)
        INIFile.INIFile.SetValue("Item 4", "Notes", Form1.P4txtNotes1.Text, upload)
        'INIFile.INIFile.SetValue Section, Key, NewValue, FileName 
        INIFile.INIFile.SetValue("Settings", "Name", Form1.txtName.Text, upload)
        INIFile.INIFile.SetValue("Item 5", "Picture", pic5, upload)
        INIFile.INIFile.SetValue("Item 5", "Name", Form1.P5txtItem1.Text, upload)
        INIFile.INIFile.SetValue("Item 5", "Notes", Form1.P5txtNotes1.Text, upload)
        INIFile.INIFile.SetValue("Settings", "Name", Form1.txtName.Text, upload)
        INIFile.INIFile.SetValue("Item 6", "Picture", pic6, upload)
        INIFile.INIFile.SetValue("Item 6", "Name", Form1.P6txtItem1.Text, upload)
        INIFile.INIFile.SetValue("Item 6", "Notes", Form1.P6txtNotes1.Text, upload)
        INIFile.INIFile.SetValue("Settings", "Name", Form1.txtName.Text, upload)
        INIFile.INIFile.SetValue("Item 7", "Picture", pic7, upload)
        INIFile.INIFile.SetValue("Item 7", "Name", Form1.P7txtItem1.Text, upload)
        INIFile.INIFile.SetValue("Item 7", "Notes", Form1.P7txtNotes1.Text, upload)
        INIFile.INIFile.SetValue("Settings", "Name", Form1.txtName.Text, upload)
        INIFile.INIFile.SetValue("Item 8", "Picture", pic8, upload)
        INIFile.INIFile.SetValue("Item 8", "Name", Form1.P8txtItem1.Text, upload)
        INIFile.INIFile.SetValue("Item 8", "Notes", Form1.P8txtNotes1.Text, upload)
        INIFile.INIFile.SetValue("Settings", "Name", Form1.txtName.Text, upload)
        INIFile.INIFile.SetValue("Item 9", "Picture", pic9, upload)
        INIFile.INIFile.SetValue("Item 9", "Name", Form1.P9txtItem1.Text, upload)
        INIFile.INIFile.SetValue("Item 9", "Notes", Form1.P9txtNotes1.Text, upload)
        INIFile.INIFile.SetValue("Settings", "Name", Form1.txtName.Text, upload)
        INIFile.INIFile.SetValue("Item 10", "Picture", pic10, upload)
        INIFile.INIFile.SetValue("Item 10", "Name", Form1.P10txtItem1.Text, upload)
        INIFile.INIFile.SetValue("Item 10", "Notes", Form1.P10txtNotes1.Text, upload)
    End Sub
End Class
