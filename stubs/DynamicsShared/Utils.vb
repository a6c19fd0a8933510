' Stand-in for the maker's shared library (DynamicsShared), which is not to be had: the Utils
' module whose bare compset and numform the forms read. It holds the storage that every
' VBUtils_class instance reads through its compset and numform properties.
Public Module Utils
    Public compset As Object
    Public numform As String = "#0.0#####"
End Module
