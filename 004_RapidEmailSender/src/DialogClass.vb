Public Class DialogClass
    ''' <summary>
    ''' Asks the question with Yes and No buttons; True when the answer is Yes.
    ''' </summary>
    Public Function confirmdelete(ByVal message As String) As Boolean
        Return MsgBox(message, MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes
    End Function
End Class
