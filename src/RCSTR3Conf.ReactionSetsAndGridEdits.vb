' Manages which reaction-configuration structures a reactor uses, and checks values edited in the
' grid. List1 holds the available instances and List2 the selected ones. InitRxnCfgListBox fills
' both lists from RxnCfgInstances and ControlContext. UpdateRxnCfg writes List2 back to
' ControlContext as container-qualified names and then rebuilds the activity grid, while
' InitCboRxn and the button updaters follow List2's contents. Structure lookups walk the
' flowsheet's structure containers through late-bound objects. _saveChange is passed to the key
' handler and read when edit mode ends.
Option Strict Off
Option Explicit On

Imports System
Imports DynamicsShared
Imports Infragistics.Shared

Partial Public Class RCSTR3Conf
    Inherits UserControlBase

    Public Sub Table1_ValidateEdit(ByRef gridEdit As Infragistics.Win.UltraWinGrid.UltraGridCell, ByVal Row As Integer, ByVal saveChanges As Boolean)


        ' Row is the grid's zero-based row index, while compset is indexed from 1, hence Row + 1.
        IniVar = GetIniVar(Utils.compset(Row + 1))
        Utils.GridEdit_CheckandSet(gridEdit, IniVar, cbocompuom.Text, ininumform, saveChanges)

    End Sub

    Private Sub InitRxnCfgListBox()

        Dim iRxnCfg, i As Short
        Dim ReactorName As String

        List1.Items.Clear()
        List2.Items.Clear()
        ' RxnCfgInstances is a Collection, so its indexing starts at 1.
        For iRxnCfg = 1 To RxnCfgInstances.Count
            List1.Items.Add(RxnCfgInstances(iRxnCfg))
        Next iRxnCfg
        ' Each selected configuration is moved out of List1, so an instance shows in only one
        ' list. For example, with instances A, B and C and B selected, List1 ends as A, C and
        ' List2 as B.
        For iRxnCfg = 1 To ControlContext.NRxnCfg.value
            ReactorName = StructureName(ControlContext.iRxnCfg(iRxnCfg))
            List2.Items.Add(ReactorName)
            ' List items are zero-based, hence i - 1. Exit For is needed because RemoveAt shifts
            ' the later items while the loop bound stays fixed.
            For i = 1 To List1.Items.Count
                If List1.Items.Item(i - 1) = ReactorName Then
                    List1.Items.RemoveAt(i - 1)
                    Exit For
                End If
            Next i
        Next iRxnCfg

    End Sub
    Private Sub InitCboRxn()

        Dim i As Short

        CboRxn.Items.Clear()
        For i = 0 To List2.Items.Count - 1
            CboRxn.Items.Add(List2.Items.Item(i))
        Next i
        ' The first selected name becomes the default; with nothing selected the text is emptied.
        If CboRxn.Items.Count > 0 Then
            CboRxn.Text = CStr(CboRxn.Items.Item(0))
        Else
            CboRxn.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Select buttons need items in List1 and unselect buttons need items in List2.
    ''' </summary>
    Private Sub UpdateButton()

        If List1.Items.Count > 0 Then
            cmdSel.Enabled = True
            cmdSelAll.Enabled = True
        Else
            cmdSel.Enabled = False
            cmdSelAll.Enabled = False
        End If

        If List2.Items.Count > 0 Then
            cmdUnsel.Enabled = True
            cmdUnselAll.Enabled = True
        Else
            cmdUnsel.Enabled = False
            cmdUnselAll.Enabled = False
        End If

    End Sub
    Private Sub UpdateEditRxnButton()

        cmdEditRxn.Enabled = List2.Items.Count > 0

    End Sub

    ''' <summary>
    ''' Clears the shared references and returns Utils to the caller.
    ''' </summary>
    Public Function UserShutdownControl() As Object

        Utils.MyTab = Nothing
        Utils.compset = Nothing
        Form_User.ControlContext = Nothing
        UserShutdownControl = Utils

    End Function
    Public Sub GetStructureInstances(ByRef StructRefObj As Object, ByRef StructureType As String, ByRef StructCntr As Collection, ByRef StructInst As Collection)

        Dim Structs As Object
        Dim StructCtn As Object
        Dim ResolvedStruct As Object
        Dim Struct As Object

        Dim ParentObj As Object

        ' If the reference's grandparent is neither "Flowsheet" nor unnamed, the code climbs one
        ' more level, so Structs is the object whose StructureContainers are searched.
        ParentObj = StructRefObj.Parent
        If ParentObj.Parent.name <> "Flowsheet" And ParentObj.Parent.name <> "" Then ParentObj = StructRefObj.Parent.Parent

        Structs = ParentObj.Parent

        ResolvedStruct = Structs.resolve(StructRefObj.value)
        ' Every structure of the requested type, in every container, is appended. Container and
        ' instance names are added at the same positions, so the two collections stay parallel.
        For Each StructCtn In Structs.StructureContainers
            For Each Struct In StructCtn.structures
                If Struct.TypeName = StructureType Then
                    StructCntr.Add(StructCtn.name)
                    StructInst.Add(Struct.name)
                End If
            Next
        Next StructCtn

    End Sub

    ''' <summary>
    ''' Same search as GetStructureInstances, but on the simulation's flowsheet directly and with
    ''' the type fixed to "ARTRxnCfg".
    ''' </summary>
    Public Sub GetARTRxnStructureInstances(ByRef StructCntr As Collection, ByRef StructInst As Collection)

        Dim Flsht As Object
        Dim Structs As Object
        Dim StructCtn As Object
        Dim Struct As Object

        Dim StructureType As String = "ARTRxnCfg"

        Flsht = ControlContext.Application.Simulation.Flowsheet
        Structs = Flsht.StructureContainers

        For Each StructCtn In Structs
            For Each Struct In StructCtn.structures
                If Struct.TypeName = StructureType Then
                    StructCntr.Add(StructCtn.name)
                    StructInst.Add(Struct.name)
                End If
            Next
        Next StructCtn

    End Sub
    ''' <summary>
    ''' Uses the same parent climb as GetStructureInstances, then resolves the reference's value and
    ''' returns that structure's name.
    ''' </summary>
    Public Function StructureName(ByRef StructRefObj As Object) As String

        Dim Structs As Object
        Dim ParentObj As Object
        Dim Struct As Object

        ParentObj = StructRefObj.Parent
        If ParentObj.Parent.name <> "Flowsheet" And ParentObj.Parent.name <> "" Then ParentObj = StructRefObj.Parent.Parent
        Structs = ParentObj.Parent

        ' dimension as one of the structures contained in a structure container
        Struct = Structs.resolve(StructRefObj.value)

        StructureName = Struct.name

    End Function
    Private Sub UpdateRxnCfg()

        Dim iRxnCfg, i As Short
        Dim [structure] As String

        ' The count is written first, then one entry for each selected item.
        ControlContext.NRxnCfg.value = List2.Items.Count
        For iRxnCfg = 1 To List2.Items.Count
            [structure] = List2.Items.Item(iRxnCfg - 1).ToString
            For i = 1 To RxnCfgInstances.Count
                ' Names are matched ignoring case. A match is prefixed with the container at the
                ' same position, giving for example "Reactions.R1"; with no match the bare name is
                ' stored.
                If StrComp(RxnCfgInstances.Item(i), [structure], CompareMethod.Text) = 0 Then
                    [structure] = RxnCfgContainers.Item(i) & "." & [structure]
                    Exit For
                End If
            Next
            ControlContext.iRxnCfg(iRxnCfg).value = [structure]
        Next
        ' The activity grid follows the selection just stored.
        BuildTable2()

    End Sub

    Public Sub AddStructure(ByRef StructName As String)

        Dim Flsht As Object
        Dim RxnCfgStructType As String
        Dim StructCtn As Object
        Dim RxnStructCtn As Object
        Dim HasReactions As Boolean

        Flsht = ControlContext.Application.Simulation.Flowsheet
        ' The container name is compared ignoring case, so "Reactions" is created only when it is
        ' missing.
        For Each StructCtn In Flsht.StructureContainers
            If StrComp(StructCtn.name, "Reactions", CompareMethod.Text) = 0 Then HasReactions = True
        Next
        If Not HasReactions Then Flsht.AddStructureContainer("Reactions")
        RxnStructCtn = Flsht.Reactions
        ' With nothing selected the new structure is an "ARTRxnCfg". Otherwise it takes the type
        ' of the first selected configuration.
        If ControlContext.NRxnCfg.value = 0 Then
            RxnCfgStructType = "ARTRxnCfg"
            RxnStructCtn.AddStructure(RxnCfgStructType, StructName)
        Else
            RxnCfgStructType = ControlContext.iRxnCfg(1).StructureType
            RxnStructCtn.AddStructure(RxnCfgStructType, StructName)
        End If
        ' Records the instance under "Reactions", keeping the parallel collections aligned for
        ' UpdateRxnCfg.
        RxnCfgInstances.Add(StructName)
        RxnCfgContainers.Add("Reactions")

    End Sub
    Public Sub GetRxnActName(ByRef iRxnCfg As Short, ByRef actname As Collection)

        Dim ii, Act As Object
        Dim L, K As Short
        Dim ActivityName As String
        Dim ReactionActivity As String

        ReactionActivity = "RxnAct("""

        ' actname is replaced by a new collection, so the caller receives only this
        ' configuration's activity names.
        ii = ControlContext.resolve("IRxnCfgModel(" & CStr(iRxnCfg) & ").RxnAct")
        actname = New Collection
        For Each Act In ii
            ' Pluck out the activity name and put it in the collection
            ActivityName = Act.name
            ' L is the last position of RxnAct(" and K is the last quote. For RxnAct("Ads"), L=1
            ' and K=12, so Mid starts at 1+8=9 and takes 12-1-8=3 characters, giving Ads.
            L = InStrRev(ActivityName, ReactionActivity, -1, CompareMethod.Binary)
            K = InStrRev(ActivityName, """", -1, CompareMethod.Binary)
            ActivityName = Mid(ActivityName, L + Len(ReactionActivity), K - L - Len(ReactionActivity))
            actname.Add(ActivityName)
        Next Act
    End Sub

    Private Sub UltraGrid1_DoubleClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickCellEventArgs) Handles UltraGrid1.DoubleClickCell

        ' Only the Value column enters edit mode on double-click.
        If e.Cell.Column.Key = "Value" Then
            VBUtils_class.EnterGridEditMode(UltraGrid1)
        End If
    End Sub

    Private Sub UltraGrid1_AfterExitEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterExitEditMode
        ' Validates only when an active cell holds a value. _saveChange is then set back to True,
        ' so a False value affects a single edit.
        If ((Not UltraGrid1.ActiveCell Is Nothing) AndAlso (Not UltraGrid1.ActiveCell.Value Is Nothing)) Then
            Table1_ValidateEdit(UltraGrid1.ActiveCell, UltraGrid1.ActiveCell.Row.Index, _saveChange)
            _saveChange = True ' reset it back to true
        End If
    End Sub

    Private Sub UltraGrid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UltraGrid1.KeyDown
        ' ignore the deleting of overrides if a locked cell
        Dim uCell As Infragistics.Win.UltraWinGrid.UltraGridCell = UltraGrid1.ActiveCell
        ' Key handling applies only to cells in column index 1.
        If (Not uCell Is Nothing) AndAlso (uCell.Column.Index = 1) Then
            VBUtils_class.UltraGrid_KeyDown(uCell, UltraGrid1, e, _saveChange)
        End If
    End Sub
End Class
