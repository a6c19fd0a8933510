' Stand-in for the maker's shared library (DynamicsShared), which is not to be had: the Utils
' module whose bare compset, numform, FormatAsString and ADMsgBox the forms reach. It holds the
' storage that every VBUtils_class instance reads through its compset and numform properties.
Public Module Utils
    Public compset As Object
    Public numform As String = "#0.0#####"

    Public Function FormatAsString(ByVal value As Object, ByVal fmt As String) As String
        Return VBUtils_class.FormatAsString(value, fmt)
    End Function

    Public Function ADMsgBox(ByVal prompt As String, ByVal style As MsgBoxStyle, Optional ByVal title As Object = Nothing) As MsgBoxResult
        Return VBUtils_class.ADMsgBox(prompt, style, title)
    End Function
End Module
