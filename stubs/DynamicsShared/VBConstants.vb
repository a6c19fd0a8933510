' Stand-in for the maker's shared library (DynamicsShared), which is not to be had: titles the
' host window that holds a form.
Public Class VBConstants
    Public Shared Sub SetWindowText(ByVal hWnd As Integer, ByVal text As String)
        Dim win As Control = Control.FromHandle(New IntPtr(hWnd))
        If win IsNot Nothing Then win.Text = text
    End Sub
End Class
