Namespace hit.[Shared].General
''' <summary>
''' General helpers shared by the ConnectIt programs.
''' </summary>
Public Class Functions

    ''' <summary>
    ''' Fills strResult with each key joined to the name at the same index by strSeparator. An
    ''' empty key gives an empty entry, so no keys leaves strResult(0) empty.
    ''' </summary>
    Public Sub ConcatArrays(ByRef strResult() As String, ByVal strKeys() As String, ByVal strNames() As String, ByVal strSeparator As String)
        ReDim strResult(strKeys.GetUpperBound(0))
        For intIndex As Integer = 0 To strKeys.GetUpperBound(0)
            If Not String.IsNullOrEmpty(strKeys(intIndex)) Then strResult(intIndex) = strKeys(intIndex) & strSeparator & strNames(intIndex)
        Next
    End Sub

End Class
End Namespace
