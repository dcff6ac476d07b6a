Namespace Path
    Public Module IM_AppPath
        ''' <summary>
        ''' The program's own folder, where NCov.exe is, without a trailing separator.
        ''' </summary>
        Public Function GetPath() As String
            Return AppDomain.CurrentDomain.BaseDirectory.TrimEnd(System.IO.Path.DirectorySeparatorChar)
        End Function

        ''' <summary>
        ''' n line breaks.
        ''' </summary>
        Public Function NewLine(n As Integer) As String
            Return String.Concat(Enumerable.Repeat(Environment.NewLine, n))
        End Function
    End Module
End Namespace
