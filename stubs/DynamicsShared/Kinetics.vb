' Stand-in for the maker's shared library (DynamicsShared), which is not to be had: the kinetics
' dialogs (power law, LHHW, user) that the reactor forms open on their block. The maker's editors
' are not rebuilt: each is a plain dialog naming the block it was opened on.
Public Class Kinetics_PowerLaw
    Inherits Form

    Public ControlContext As Object
    Public Parent_Renamed As Object

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        Text = Me.GetType().Name & " : " & ControlContext.name
    End Sub
End Class

Public Class Kinetics_LHHW
    Inherits Kinetics_PowerLaw
End Class

Public Class Kinetics_User
    Inherits Kinetics_PowerLaw
End Class
