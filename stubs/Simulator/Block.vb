' Stand-in for the process simulator's block objects, which the forms get as ControlContext. A
' block is read from a plain text file, one variable a line:
'   name = value [unit] [spec=Free|Initial|Fixed] [kind=algebraic|state] [allowed=A|B|C]
'          [default=value] [defaultspec=Free|Initial|Fixed]
' (a value with spaces in double quotes; names may be indexed, e.g. mc(Water); the defaults, which
' Reset puts back, are the saved value and spec where a line gives none). A reaction set's
' variables stand under its name, e.g. Reactions.R1.RxnAct("A"); IRxnCfgModel(i) reaches those of
' the set that iRxnCfg(i) names. A few lines for the block and its flowsheet:
'   @name R1   @path Flowsheet.R1   @type RCSTR   @specs <specs the block needs>
'   @complist <list> <component> ...   @structure <container> <name> <type>
' Members are reached by late binding, as the host's are: cc.T, cc.mc("Water"), cc.Resolve("T").
Imports System.Dynamic
Imports System.IO
Imports System.Globalization
Imports System.Text.RegularExpressions

''' <summary>A variable of a block: its value in base units, the units it is shown in, its spec.</summary>
Public Class Variable
    Private m_value As Object
    Private defaultValue As Object
    Private defaultSpec As String

    Public ReadOnly Property name As String
    Public ReadOnly Property Parent As Block
    Public Property Units As String = ""
    Public Property spec As String = "Free"
    Public Property IsAlgebraicVariable As Boolean
    Public Property IsStateVariable As Boolean
    Public Property ValidValues As New List(Of String)

    Public Sub New(ByVal parent As Block, ByVal name As String)
        Me.Parent = parent
        Me.name = name
    End Sub

    ''' <summary>No argument, "CurrentUnits" or "Current Units" read in the current units; a unit
    ''' name converts.</summary>
    Public Property Value(Optional ByVal unit As String = "CurrentUnits") As Object
        Get
            If TypeOf m_value Is Double Then Return UnitTable.FromBase(m_value, Pick(unit))
            Return m_value
        End Get
        Set(ByVal v As Object)
            If TypeOf m_value Is Double AndAlso IsNumeric(v) Then
                m_value = UnitTable.ToBase(CDbl(v), Pick(unit))
            Else
                m_value = v
            End If
        End Set
    End Property

    Private Function Pick(ByVal unit As String) As String
        If unit Is Nothing OrElse unit.Replace(" ", "") = "CurrentUnits" Then Return Units
        Return unit
    End Function

    ''' <summary>The units of this variable's quantity.</summary>
    Public ReadOnly Property UnitList As List(Of String)
        Get
            Return UnitTable.Siblings(Units)
        End Get
    End Property

    ''' <summary>For a component-list variable: the components of the chosen list.</summary>
    Public ReadOnly Property components As Collection
        Get
            Return Parent.Application.Simulation.Properties.ComponentList(CStr(m_value)).Components
        End Get
    End Property

    ''' <summary>For a reference to a structure: the type of the structure it names.</summary>
    Public ReadOnly Property StructureType As String
        Get
            Return Parent.Parent.resolve(CStr(m_value)).TypeName
        End Get
    End Property

    Public Sub Reset(ByVal what As String)
        If what.ToLower() = "spec" Then spec = defaultSpec Else m_value = defaultValue
    End Sub

    ''' <summary>Takes a value, spec, defaults and flags as read from the block file.</summary>
    Friend Sub Load(ByVal text As String, ByVal unit As String, ByVal attrs As Dictionary(Of String, String))
        If Units = "" Then Units = unit
        m_value = Parse(text, unit)
        defaultValue = If(attrs.ContainsKey("default"), Parse(attrs("default"), unit), m_value)
        If attrs.ContainsKey("spec") Then spec = attrs("spec")
        defaultSpec = If(attrs.ContainsKey("defaultspec"), attrs("defaultspec"), spec)
        IsAlgebraicVariable = attrs.ContainsKey("kind") AndAlso attrs("kind") = "algebraic"
        IsStateVariable = attrs.ContainsKey("kind") AndAlso attrs("kind") = "state"
        If attrs.ContainsKey("allowed") Then ValidValues = New List(Of String)(attrs("allowed").Split("|"c))
    End Sub

    Private Shared Function Parse(ByVal text As String, ByVal unit As String) As Object
        Dim d As Double
        If Double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return UnitTable.ToBase(d, unit)
        Return text
    End Function

    Friend Sub LoadLike(ByVal other As Variable)
        m_value = If(TypeOf other.m_value Is Double, CObj(0.0), CObj(""))
        defaultValue = m_value
        Units = other.Units
        defaultSpec = other.defaultSpec
        spec = defaultSpec
    End Sub
End Class

''' <summary>A part of a block reached by a path: cc.IRxnCfgModel(1) or cc.Resolve("...RxnAct").
''' Enumerating it gives the variables indexed directly below it.</summary>
Public Class Node
    Inherits DynamicObject
    Implements IEnumerable

    Protected ReadOnly Owner As Block
    Protected ReadOnly Prefix As String

    Friend Sub New(ByVal owner As Block, ByVal prefix As String)
        Me.Owner = If(owner, DirectCast(Me, Block))
        Me.Prefix = prefix
    End Sub

    Public Overrides Function TryGetMember(ByVal binder As GetMemberBinder, ByRef result As Object) As Boolean
        result = Owner.Lookup(Prefix & binder.Name)
        Return True
    End Function

    Public Overrides Function TryInvokeMember(ByVal binder As InvokeMemberBinder, ByVal args() As Object, ByRef result As Object) As Boolean
        Dim key As String = Prefix & binder.Name
        If args.Length > 0 Then key &= "(" & String.Join(",", args) & ")"
        result = Owner.Lookup(key)
        Return True
    End Function

    ''' <summary>The copy-back of a by-reference argument (cc.iRxnCfg(i) passed ByRef) puts the
    ''' same variable back: accepted, as the host does.</summary>
    Public Overrides Function TrySetIndex(ByVal binder As SetIndexBinder, ByVal indexes() As Object, ByVal value As Object) As Boolean
        Return value Is Owner.Lookup(Prefix.TrimEnd("."c) & "(" & String.Join(",", indexes) & ")")
    End Function

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return Owner.Below(Prefix).GetEnumerator()
    End Function
End Class

''' <summary>The block: its variables, its flowsheet and the host application.</summary>
Public Class Block
    Inherits Node

    Private ReadOnly vars As New Dictionary(Of String, Variable)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly file As String
    Private loaded As Date

    Public Property name As String = ""
    Public Property TypeName As String = ""
    Public Property Path As String = ""
    Public ReadOnly Property Parent As New Flowsheet
    Public ReadOnly Property Application As New HostApplication

    Private Sub New(ByVal file As String)
        MyBase.New(Nothing, "")
        Me.file = file
        Application.Simulation.Flowsheet = Parent
        Application.Simulation.Block = Me
    End Sub

    Public Shared Function Load(ByVal file As String) As Block
        Dim blk As New Block(file)
        blk.Read()
        Return blk
    End Function

    Public Function GetPath() As String
        Return Path
    End Function

    Public Function Resolve(ByVal path As String) As Object
        Return Lookup(path)
    End Function

    ''' <summary>Re-reads the block file when it changed since it was read.</summary>
    Public Sub UpdateVariables()
        If IO.File.GetLastWriteTimeUtc(file) > loaded Then Read()
    End Sub

    ''' <summary>The stand-in applies each change at once: batching changes between these two
    ''' calls is accepted and changes nothing.</summary>
    Public Sub DisableIncrementalUpdate()
    End Sub

    Public Sub EnableIncrementalUpdate()
    End Sub

    Public ReadOnly Property Variables As IEnumerable(Of Variable)
        Get
            Return vars.Values
        End Get
    End Property

    ''' <summary>The key of a path; IRxnCfgModel(i) stands for the reaction set iRxnCfg(i) names.</summary>
    Private Function Key(ByVal path As String) As String
        Dim k As String = path.Replace("""", "").Replace(" ", "")
        Dim model As Match = Regex.Match(k, "^IRxnCfgModel(\(\d+\))", RegexOptions.IgnoreCase)
        If model.Success AndAlso vars.ContainsKey("iRxnCfg" & model.Groups(1).Value) Then
            k = CStr(vars("iRxnCfg" & model.Groups(1).Value).Value) & k.Substring(model.Length)
        End If
        Return k
    End Function

    ''' <summary>The variable at this path; a new entry of an indexed array that exists already;
    ''' else the part of the block below the path.</summary>
    Friend Function Lookup(ByVal path As String) As Object
        Dim k As String = Key(path)
        If vars.ContainsKey(k) Then Return vars(k)
        If vars.Keys.Any(Function(n) n.StartsWith(k & ".", StringComparison.OrdinalIgnoreCase) OrElse n.StartsWith(k & "(", StringComparison.OrdinalIgnoreCase)) Then
            Return New Node(Me, k & ".")
        End If
        Dim open As Integer = k.LastIndexOf("("c)
        If k.EndsWith(")") AndAlso open > 0 AndAlso Not k.Substring(open).Contains(".") Then
            Dim arrayBase As String = k.Substring(0, open + 1)
            Dim sibling As Variable = vars.Where(Function(kv) kv.Key.StartsWith(arrayBase, StringComparison.OrdinalIgnoreCase) AndAlso Not kv.Key.Substring(open).Contains(".")).Select(Function(kv) kv.Value).FirstOrDefault()
            If sibling IsNot Nothing Then
                Dim v As New Variable(Me, path)
                v.LoadLike(sibling)
                vars(k) = v
                Return v
            End If
        End If
        ' A reaction set that the flowsheet holds and the file gives no activities for has none.
        Dim rxnSet As Match = Regex.Match(k, "^([^.]+\.[^.]+)\.RxnAct$", RegexOptions.IgnoreCase)
        If rxnSet.Success AndAlso Parent.resolve(rxnSet.Groups(1).Value) IsNot Nothing Then Return New Node(Me, k & ".")
        Throw New MissingMemberException("Block " & name & " has no variable " & path)
    End Function

    Friend Function Below(ByVal prefix As String) As List(Of Variable)
        Dim p As String = prefix.TrimEnd("."c) & "("
        Return vars.Where(Function(kv) kv.Key.StartsWith(p, StringComparison.OrdinalIgnoreCase) AndAlso Not kv.Key.Substring(p.Length).Contains(".")).Select(Function(kv) kv.Value).ToList()
    End Function

    Private Sub Read()
        loaded = IO.File.GetLastWriteTimeUtc(file)
        Dim sim As Simulation = Application.Simulation
        Dim firstRead As Boolean = vars.Count = 0
        For Each raw As String In IO.File.ReadAllLines(file)
            Dim line As String = raw.Trim()
            If line = "" OrElse line.StartsWith("#") Then Continue For
            If line.StartsWith("@") Then
                Dim words As List(Of String) = Split(line.TrimStart("@"c))
                If Not firstRead Then Continue For
                Select Case words(0).ToLower()
                    Case "name" : name = words(1)
                    Case "path" : Path = words(1)
                    Case "type" : TypeName = words(1)
                    Case "specs" : sim.SpecsNeeded = CInt(words(1))
                    Case "complist" : sim.Properties.Add(words(1), words.Skip(2))
                    Case "structure" : Parent.AddStructureContainer(words(1)).AddStructure(words(3), words(2))
                End Select
                Continue For
            End If
            Dim eq As Integer = line.IndexOf("=")
            Dim varName As String = line.Substring(0, eq).Trim()
            Dim rest As List(Of String) = Split(line.Substring(eq + 1))
            Dim unit As String = ""
            Dim attrs As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each w As String In rest.Skip(1)
                If w.Contains("=") Then attrs(w.Substring(0, w.IndexOf("="))) = w.Substring(w.IndexOf("=") + 1) Else unit = w
            Next
            Dim k As String = Key(varName)
            If Not vars.ContainsKey(k) Then vars(k) = New Variable(Me, varName)
            vars(k).Load(If(rest.Count > 0, rest(0), ""), unit, attrs)
        Next
    End Sub

    ''' <summary>Splits a line at blanks; double quotes keep blanks in a word.</summary>
    Private Shared Function Split(ByVal text As String) As List(Of String)
        Dim words As New List(Of String)
        For Each m As Match In Regex.Matches(text, """([^""]*)""|(\S+)")
            words.Add(If(m.Groups(1).Success, m.Groups(1).Value, m.Groups(2).Value))
        Next
        Return words
    End Function
End Class
