Imports Newtonsoft.Json

Namespace FileSystem.[String]
    Public Module IM_Json
        ''' <summary>
        ''' Turns JSON text into a T; empty text gives Nothing.
        ''' </summary>
        Public Function LoadObject(Of T)(json As String) As T
            If String.IsNullOrEmpty(json) Then Return Nothing
            Return JsonConvert.DeserializeObject(Of T)(json)
        End Function
    End Module
End Namespace
