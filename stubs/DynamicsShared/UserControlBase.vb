' Stand-in for the maker's shared library (DynamicsShared), which is not to be had: the base of
' every form the host loads. It calls UserControl_Show when the form becomes visible and when its
' context is set while it is visible.
Public Class UserControlBase
    Inherits UserControl

    Private m_context As Object

    Public Property OCXhWnd As Integer

    ''' <summary>The help topic OpenHelp opened last; 0 before any.</summary>
    Public Property LastHelpID As Integer

    Public Overridable Property ControlContext As Object
        Get
            Return m_context
        End Get
        Set(ByVal value As Object)
            m_context = value
            If Visible AndAlso m_context IsNot Nothing Then UserControl_Show()
        End Set
    End Property

    Protected Overridable ReadOnly Property HelpID As Integer
        Get
            Return 0
        End Get
    End Property

    ''' <summary>The host's simulation, reached through the block.</summary>
    Protected ReadOnly Property Simulation As Object
        Get
            Return ControlContext.Application.Simulation
        End Get
    End Property

    Protected Overridable Sub UserControl_Show()
    End Sub

    ''' <summary>Opens the help topic of HelpID; the host's help viewer is not here, so the topic
    ''' is written to the console.</summary>
    Public Sub OpenHelp()
        LastHelpID = HelpID
        Console.WriteLine("Help topic " & LastHelpID)
    End Sub

    Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
        MyBase.OnVisibleChanged(e)
        If Visible Then UserControl_Show()
    End Sub
End Class
