''' <summary>
''' Appends one existing file's whole text to the end of another and returns True, or False if
''' either file is missing or the copy fails.
''' </summary>
Module Module1

    Public Function text_combine(ByVal path_to_read_file As String, ByVal path_to_append_file As String) _
  As Boolean
        ' Both files must already exist, so this path never creates the destination file.
        If (IO.File.Exists(path_to_read_file) And IO.File.Exists(path_to_append_file)) Then
            Try
                Dim input As String = IO.File.ReadAllText(path_to_read_file)
                IO.File.AppendAllText(path_to_append_file, input)
                Return True
            Catch ex As Exception
                ' Any read or append exception becomes False, including a file removed after the
                ' existence check.
                Return False
            End Try
        Else
            Return False
        End If
    End Function

End Module
