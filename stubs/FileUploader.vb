' Stand-in for the Christmas list web service and its client, whose server can't be reached here.
' Each upload is stored as a file in the folder named by the environment variable
' CHRISTMASLIST_UPLOADS or, where that is unset, in a folder "uploads" beside the program.
Namespace Uploader

    Public Class FileUploader

        ''' <summary>
        ''' Stores the bytes as fileName in the uploads folder, made when missing, and returns the
        ''' stored file's path.
        ''' </summary>
        Public Function UploadFile(ByVal f() As Byte, ByVal fileName As String) As String
            Dim folder As String = Environment.GetEnvironmentVariable("CHRISTMASLIST_UPLOADS")
            If String.IsNullOrEmpty(folder) Then
                folder = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "uploads")
            End If
            System.IO.Directory.CreateDirectory(folder)
            Dim stored As String = System.IO.Path.Combine(folder, fileName)
            System.IO.File.WriteAllBytes(stored, f)
            Return stored
        End Function

    End Class

End Namespace
