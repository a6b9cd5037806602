Module TextFile

    ''' <summary>
    ''' Writes the text to fileName in folder, replacing an older file of that name. An empty
    ''' folder means the current directory.
    ''' </summary>
    Public Sub SaveTextToFile(ByVal text As String, ByVal fileName As String, ByVal folder As String)
        System.IO.File.WriteAllText(System.IO.Path.Combine(folder, fileName), text)
    End Sub

End Module
