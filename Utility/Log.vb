Namespace Log
    ''' <summary>
    ''' The kinds of message that IM_Log.Showlog shows; the kind picks the box's icon.
    ''' </summary>
    Public Enum MsgType
        Information
        [Error]
    End Enum

    Public Module IM_Log
        ''' <summary>
        ''' Shows the message to the user in a modal message box.
        ''' </summary>
        Public Sub Showlog(message As String, type As MsgType)
            If type = MsgType.Error Then
                MessageBox.Show(message, "错误", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                MessageBox.Show(message, "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Sub
    End Module
End Namespace
