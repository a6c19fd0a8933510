' Stand-in for the process simulator around a block: the application, its simulation (degrees of
' freedom, component lists), the flowsheet's structure containers, and the document that opens
' the host's own form views (here it only records and prints which one it was asked for).
Public Class HostApplication
    Public ReadOnly Property Simulation As New Simulation
    Public ReadOnly Property activedocument As New Document
End Class

Public Class Document
    ''' <summary>The form view the host was last asked to open.</summary>
    Public Property LastFormView As String = ""

    Public Sub LaunchFormView(ByVal path As String)
        LastFormView = path
        Console.WriteLine("LaunchFormView " & path)
    End Sub
End Class

Public Class Simulation
    Public Property Flowsheet As Flowsheet
    Public Property Block As Block
    Public Property SpecsNeeded As Integer
    Public ReadOnly Property Properties As New SimProperties

    ''' <summary>Degrees of freedom: the specs the block needs less those given, Initial or Fixed.</summary>
    Public ReadOnly Property degrees As Integer
        Get
            Return SpecsNeeded - Block.Variables.Count(Function(v) v.spec = "Initial" OrElse v.spec = "Fixed")
        End Get
    End Property
End Class

Public Class SimProperties
    Private ReadOnly lists As New Dictionary(Of String, ComponentList)(StringComparer.OrdinalIgnoreCase)

    Public Function ComponentList(ByVal name As String) As ComponentList
        Return lists(name)
    End Function

    Friend Sub Add(ByVal name As String, ByVal comps As IEnumerable(Of String))
        Dim list As New ComponentList
        For Each c As String In comps
            list.Components.Add(c)
        Next
        lists(name) = list
    End Sub
End Class

Public Class ComponentList
    Public ReadOnly Property Components As New Collection
End Class

Public Class Flowsheet
    Inherits Dynamic.DynamicObject

    Public ReadOnly Property name As String = "Flowsheet"
    Public ReadOnly Property StructureContainers As New List(Of StructureContainer)

    Private Function Container(ByVal name As String) As StructureContainer
        Return StructureContainers.Find(Function(c) String.Equals(c.name, name, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Function AddStructureContainer(ByVal name As String) As StructureContainer
        Dim found As StructureContainer = Container(name)
        If found Is Nothing Then
            found = New StructureContainer(name)
            StructureContainers.Add(found)
        End If
        Return found
    End Function

    ''' <summary>The structure at "Container.Name"; Nothing where there is none.</summary>
    Public Function resolve(ByVal path As String) As FlowsheetStructure
        Dim parts As String() = path.Split("."c)
        Return Container(parts(0))?.structures.Find(Function(s) String.Equals(s.name, parts(1), StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>A container by its name, as in Flowsheet.Reactions.</summary>
    Public Overrides Function TryGetMember(ByVal binder As Dynamic.GetMemberBinder, ByRef result As Object) As Boolean
        result = Container(binder.Name)
        Return result IsNot Nothing
    End Function
End Class

Public Class StructureContainer
    Public ReadOnly Property name As String
    Public ReadOnly Property structures As New List(Of FlowsheetStructure)

    Public Sub New(ByVal name As String)
        Me.name = name
    End Sub

    Public Function AddStructure(ByVal type As String, ByVal name As String) As FlowsheetStructure
        Dim s As New FlowsheetStructure With {.TypeName = type, .name = name}
        structures.Add(s)
        Return s
    End Function
End Class

Public Class FlowsheetStructure
    Public Property name As String
    Public Property TypeName As String
End Class
