' Wrappers over MsgBox that show a message with a fixed icon and buttons, each captioned with the
' product name from My.Application.Info.
Namespace ConnectIt_Configuration
Public Class UserMessaging

#Region "Error Message Handlers"
    Public Sub ErrorMessage(ByRef msg As String)
        MsgBox(msg, MsgBoxStyle.Critical, My.Application.Info.ProductName)
    End Sub

    ''' <summary>
    ''' Shows the same Critical box as ErrorMessage and returns once it is dismissed, leaving any
    ''' further action to the caller.
    ''' </summary>
    Public Sub FatalErrorMessage(ByRef msg As String)
        MsgBox(msg, MsgBoxStyle.Critical, My.Application.Info.ProductName)
    End Sub
#End Region

#Region "Prompt Message Handlers"
    Public Sub InformationMessage(ByRef msg As String)
        MsgBox(msg, MsgBoxStyle.Information, My.Application.Info.ProductName)
    End Sub

    Public Function YesNoMessage(ByRef msg As String) As MsgBoxResult
        Return MsgBox(msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, My.Application.Info.ProductName)
    End Function

    ''' <summary>
    ''' defaultButton is added to YesNo and Question, so passing MsgBoxStyle.DefaultButton2 makes No
    ''' the preselected button.
    ''' </summary>
    Public Function YesNoMessage(ByRef msg As String, ByRef defaultButton As MsgBoxStyle) As MsgBoxResult
        Return MsgBox(msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question + defaultButton, My.Application.Info.ProductName)
    End Function

#End Region

End Class
End Namespace
