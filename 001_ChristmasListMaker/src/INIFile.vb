Namespace INIFile

    ''' <summary>
    ''' Reads and writes list files as plain INI text: "[Section]" headers, each followed by its
    ''' "Key=Value" lines. Section and key names match without regard to case.
    ''' </summary>
    Public Class INIFile

        ''' <summary>
        ''' Gives "" when the file, the section or the key is missing.
        ''' </summary>
        Public Shared Function GetValue(ByVal Section As String, ByVal Key As String, ByVal FileName As String) As String
            If Not System.IO.File.Exists(FileName) Then
                Return ""
            End If
            Dim inSection As Boolean = False
            For Each line As String In System.IO.File.ReadAllLines(FileName)
                If SectionName(line) IsNot Nothing Then
                    inSection = String.Equals(SectionName(line), Section, StringComparison.OrdinalIgnoreCase)
                ElseIf inSection AndAlso String.Equals(KeyName(line), Key, StringComparison.OrdinalIgnoreCase) Then
                    Return line.Substring(line.IndexOf("=") + 1).Trim
                End If
            Next
            Return ""
        End Function

        ''' <summary>
        ''' Replaces the key's value in its section, or adds the key after the section's last line,
        ''' and the section at the end of the file, where absent. Every other line is kept. A
        ''' Nothing value is written as empty.
        ''' </summary>
        Public Shared Sub SetValue(ByVal Section As String, ByVal Key As String, ByVal NewValue As String, ByVal FileName As String)
            Dim lines As New List(Of String)
            If System.IO.File.Exists(FileName) Then
                lines.AddRange(System.IO.File.ReadAllLines(FileName))
            End If
            Dim inSection As Boolean = False
            Dim lastInSection As Integer = -1
            Dim found As Boolean = False
            For x As Integer = 0 To lines.Count - 1
                If SectionName(lines(x)) IsNot Nothing Then
                    inSection = String.Equals(SectionName(lines(x)), Section, StringComparison.OrdinalIgnoreCase)
                    If inSection Then lastInSection = x
                ElseIf inSection AndAlso String.Equals(KeyName(lines(x)), Key, StringComparison.OrdinalIgnoreCase) Then
                    lines(x) = Key & "=" & NewValue
                    found = True
                    Exit For
                ElseIf inSection AndAlso lines(x).Trim <> "" Then
                    lastInSection = x
                End If
            Next
            If Not found Then
                If lastInSection < 0 Then
                    lines.Add("[" & Section & "]")
                    lastInSection = lines.Count - 1
                End If
                lines.Insert(lastInSection + 1, Key & "=" & NewValue)
            End If
            System.IO.File.WriteAllLines(FileName, lines.ToArray)
        End Sub

        ''' <summary>
        ''' The name between the brackets of a section header, or Nothing for any other line.
        ''' </summary>
        Private Shared Function SectionName(ByVal line As String) As String
            Dim text As String = line.Trim
            If text.StartsWith("[") AndAlso text.EndsWith("]") Then
                Return text.Substring(1, text.Length - 2).Trim
            End If
            Return Nothing
        End Function

        ''' <summary>
        ''' The name before the "=" of a key line, or Nothing for a line without one.
        ''' </summary>
        Private Shared Function KeyName(ByVal line As String) As String
            If line.Contains("=") Then
                Return line.Substring(0, line.IndexOf("=")).Trim
            End If
            Return Nothing
        End Function

    End Class

End Namespace
